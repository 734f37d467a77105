Imports System
Imports System.Data
Imports System.Collections


Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


  Partial Public Class _760_100DataTable
      Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
      Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each accessor here hands back the DataColumn object itself, not a cell value; read a
        ''' row's value with row(table.FLAGColumn). Indexing a DataRow by column object skips the
        ''' name lookup that row("name") does, and keeps working if ColumnName is later changed. The
        ''' column must belong to the same table instance as the row, or the indexer throws
        ''' ArgumentException. The getter only reads the backing field and never creates a column,
        ''' so every call returns the same reference. If that field holds Nothing, row(Nothing)
        ''' throws ArgumentNullException.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Because the property is ReadOnly, callers cannot swap in another column object,
                ' but they can still change the returned column's properties. A change such as
                ' AllowDBNull or DefaultValue then affects every caller that uses this table.
                Return dcFLAG
            End Get
        End Property
        ''' <summary>
        ''' Filter expressions for Select, Compute and DataView.RowFilter take the column's
        ''' ColumnName, not this property. Nothing in the property name guarantees what ColumnName
        ''' is, so build those strings from DatVarColumn.ColumnName rather than typing the name by
        ''' hand.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                ' A row made by NewRow is Detached until Rows.Add, and its cells can be set
                ' through this column before it is added. Asking such a row, or an Added one, for
                ' row(DatVarColumn, DataRowVersion.Original) throws VersionNotFoundException,
                ' because no Original version exists until AcceptChanges has run once.
                Return dcDatVar
            End Get
        End Property
        ''' <summary>
        ''' If AllowDBNull is False on the returned column, writing DBNull.Value to a cell throws
        ''' NoNullAllowedException at assignment. Rows.Add of a new row left null there throws the
        ''' same exception unless a DefaultValue fills the cell.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                ' The getter reads a field and does nothing else, so calling it inside a row loop
                ' costs only that read. Storing the result in a local before the loop shortens the
                ' code but addresses the same column object.
                Return dcOraVar
            End Get
        End Property
        ''' <summary>
        ''' Assigning row(FlagEditColumn) raises ColumnChanging and ColumnChanged and moves an
        ''' unchanged row to RowState Modified. Until AcceptChanges runs, row(FlagEditColumn,
        ''' DataRowVersion.Original) still returns the value from before the edit.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                ' Inside BeginEdit and EndEdit the written value is held as
                ' DataRowVersion.Proposed. CancelEdit discards it and leaves the Current value as
                ' it was. EndEdit promotes it to Current and raises RowChanging and RowChanged for
                ' the row.
                Return dcFlagEdit
            End Get
        End Property
        ''' <summary>
        ''' A reference taken from this property is tied to this DataTable instance. Copy, Clone, or
        ''' reloading into a new instance all create new DataColumn objects, and the old reference
        ''' then fails on rows of the new table.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                ' When this column takes part in a DataRelation or ForeignKeyConstraint, the
                ' constraint's UpdateRule decides what happens to child rows when a parent value
                ' changes: Cascade, SetNull, SetDefault or None. The getter applies none of these
                ' rules itself; the DataSet applies them when the value is written.
                Return dcChiavePadre
            End Get
        End Property
        ''' <summary>
        ''' Holding the DataColumn is steadier than holding bridator Ordinal. If another column is
        ''' removed, the ordinal of every column after it shifts, but this reference still finds the
        ''' right cells.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ' While this column is in PrimaryKey or has Unique set, writing a value that
                ' another row already holds throws ConstraintException, as long as
                ' EnforceConstraints on the DataSet is True. With it False the duplicate is
                ' stored, and setting it back to True rechecks the constraints and throws if the
                ' duplicate is still there.
                Return dcChiaveCustom
            End Get
        End Property
        ''' <summary>
        ''' A cell that was never set, or was loaded as NULL, comes back as DBNull.Value. Casting
        ''' that value straight to a numeric or Boolean type throws InvalidCastException. Test
        ''' row.IsNull(CalcReddColumn) first.
        ''' </summary>
        Public ReadOnly Property CalcReddColumn() As DataColumn
            Get
                ' RejectChanges on a Modified row puts this column's Original value back into
                ' Current, together with the row's other columns. On an Added row it removes the
                ' row from the table instead, so the row becomes Detached.
                Return dcCalcRedd
            End Get
        End Property
        Public ReadOnly Property CalcCNMColumn() As DataColumn
            Get
                ' Select and RowFilter compare strings without regard to case while
                ' DataTable.CaseSensitive is False, which is its default. If this column holds
                ' text and a filter must tell "a" from "A", CaseSensitive has to be set to True
                ' before the filter runs.
                Return dcCalcCNM
            End Get
        End Property
        Public ReadOnly Property CalcIRAPColumn() As DataColumn
            Get
                ' On a row whose RowState is Deleted, reading this column's current value throws
                ' DeletedRowInaccessibleException. The removed value can still be read as
                ' row(CalcIRAPColumn, DataRowVersion.Original) until AcceptChanges takes the row
                ' out of Rows.
                Return dcCalcIRAP
            End Get
        End Property
        ''' <summary>
        ''' When no row matches, DataTable.Compute("Sum(" &amp; NumS_BaseColumn.ColumnName &amp;
        ''' ")", filter) returns DBNull.Value, not 0. For example, an empty table gives DBNull, and
        ''' a conversion must treat that case as zero explicitly.
        ''' </summary>
        Public ReadOnly Property NumS_BaseColumn() As DataColumn
            Get
                ' A filter such as NumS_BaseColumn.ColumnName & " > 0" leaves out rows whose cell
                ' is DBNull, because a comparison against null is not true in a DataColumn
                ' expression. Adding " OR " & NumS_BaseColumn.ColumnName & " IS NULL" keeps those
                ' rows.
                Return dcNumS_Base
            End Get
        End Property
        ''' <summary>
        ''' The DataColumn members of this table all follow one pattern: one field per column,
        ''' returned unchanged. Adding a column to the table also means adding the matching field
        ''' and accessor, or callers have no typed way to reach it.
        ''' </summary>
        Public ReadOnly Property NumS_OColumn() As DataColumn
            Get
                Return dcNumS_O
            End Get
        End Property
        ''' <summary>
        ''' The NumS_ accessors differ only by a short suffix, for example NumS_F, NumS_A and NumS_B
        ''' here. Choosing the wrong one still compiles, and it reads or writes a different column
        ''' without any error.
        ''' </summary>
        Public ReadOnly Property NumS_FColumn() As DataColumn
            Get
                ' Nothing converts the value on read. row(NumS_FColumn) returns the stored value
                ' boxed as Object in the column's DataType, and checking NumS_FColumn.DataType
                ' shows which cast will succeed before code relies on one.
                Return dcNumS_F
            End Get
        End Property
        Public ReadOnly Property NumS_AColumn() As DataColumn
            Get
                ' DefaultValue is copied into a row when NewRow creates it. Changing DefaultValue
                ' on this column later does not touch rows that already exist; their cells keep
                ' whatever they held.
                Return dcNumS_A
            End Get
        End Property
        Public ReadOnly Property NumS_BColumn() As DataColumn
            Get
                ' A DataView whose Sort is this column's ColumnName can look rows up with Find.
                ' Find takes a value of the column's type and returns the position in the view, or
                ' -1 when no row matches.
                Return dcNumS_B
            End Get
        End Property
        Public ReadOnly Property NumS_HColumn() As DataColumn
            Get
                ' ColumnChanging and ColumnChanged handlers receive e.Column as this same object.
                ' A handler can therefore test e.Column Is table.NumS_HColumn by reference rather
                ' than compare ColumnName strings.
                Return dcNumS_H
            End Get
        End Property
        Public ReadOnly Property NumS_H1Column() As DataColumn
            Get
                ' A ColumnChanging handler may replace e.ProposedValue before it is stored, or
                ' throw to refuse it. The cell then holds the value the handler left, which is not
                ' necessarily the one the caller wrote.
                Return dcNumS_H1
            End Get
        End Property
        Public ReadOnly Property NumS_H2Column() As DataColumn
            Get
                ' NumS_H, NumS_H1 and NumS_H2 return three different fields. These getters do
                ' nothing to keep the three columns in step when one of them is written.
                Return dcNumS_H2
            End Get
        End Property
        Public ReadOnly Property NumS_LColumn() As DataColumn
            Get
                ' GetChanges(DataRowState.Modified) returns rows in which any column changed, not
                ' just this one. To learn whether this particular column changed, check
                ' HasVersion, then compare the row's Current value with its Original value through
                ' this accessor.
                Return dcNumS_L
            End Get
        End Property
        Public ReadOnly Property NumS_L1Column() As DataColumn
            Get
                ' Worked example for a numeric column: a row loaded with 10 here and then set to
                ' 15 reads 15 as Current and 10 as Original. After AcceptChanges both versions
                ' read 15 and RowState returns to Unchanged; after RejectChanges instead, both
                ' read 10.
                Return dcNumS_L1
            End Get
        End Property
        Public ReadOnly Property NumS_L2Column() As DataColumn
            Get
                Return dcNumS_L2
            End Get
        End Property
        Public ReadOnly Property NumS_L4Column() As DataColumn
            Get
                ' The order of these accessors says nothing about Ordinal. Columns(i), ItemArray
                ' and LoadDataRow all work by position in Columns, so code that indexes by number
                ' must take the position from NumS_L4Column.Ordinal, not from where this property
                ' sits in the class.
                Return dcNumS_L4
            End Get
        End Property
        Public ReadOnly Property NumS_TColumn() As DataColumn
            Get
                Return dcNumS_T
            End Get
        End Property
        Public ReadOnly Property NumS_T3Column() As DataColumn
            Get
                ' WriteXml writes no element for a cell that holds DBNull. In the XML, a null in
                ' this column therefore looks the same as the column being absent from that row.
                Return dcNumS_T3
            End Get
        End Property
        Public ReadOnly Property NumS_T7Column() As DataColumn
            Get
                ' ColumnMapping on the returned column sets its XML shape. Element is the default,
                ' Attribute writes the value on the row's element, and Hidden leaves it out of
                ' WriteXml output entirely.
                Return dcNumS_T7
            End Get
        End Property
        Public ReadOnly Property NumS_T8Column() As DataColumn
            Get
                Return dcNumS_T8
            End Get
        End Property
        Public ReadOnly Property NumS_SColumn() As DataColumn
            Get
                ' With ReadOnly set to True on this column, a value can still be set on a new row
                ' before Rows.Add. Any assignment after the row is in the table throws
                ' ReadOnlyException.
                Return dcNumS_S
            End Get
        End Property
        Public ReadOnly Property NumS_CFCColumn() As DataColumn
            Get
                ' If this column has an Expression, its ReadOnly becomes True and its value is
                ' computed from other columns, so assigning through this accessor throws
                ' ReadOnlyException. The computed value follows changes in the source columns
                ' instead.
                Return dcNumS_CFC
            End Get
        End Property
        Public ReadOnly Property NumS_EnergiaColumn() As DataColumn
            Get
                Return dcNumS_Energia
            End Get
        End Property
        Public ReadOnly Property NumS_SocAgrColumn() As DataColumn
            Get
                ' Bound grids show Caption, which starts equal to ColumnName. A header text change
                ' belongs in Caption, because filters, Merge and XML output depend on ColumnName.
                Return dcNumS_SocAgr
            End Get
        End Property
        Public ReadOnly Property NumS_CollColumn() As DataColumn
            Get
                Return dcNumS_Coll
            End Get
        End Property
        Public ReadOnly Property NumS_AbruzzoColumn() As DataColumn
            Get
                ' Names that end in digits, such as NumS_S108 and NumS_S177 in this run, are plain
                ' names. The digits have no link to Columns(i), which uses Ordinal.
                Return dcNumS_Abruzzo
            End Get
        End Property
        Public ReadOnly Property NumS_S108Column() As DataColumn
            Get
                Return dcNumS_S108
            End Get
        End Property
        Public ReadOnly Property NumS_S109Column() As DataColumn
            Get
                ' HasVersion(DataRowVersion.Original) is False for Added and Detached rows. Code
                ' that compares old and new values of this column must test it first, or the
                ' Original read throws.
                Return dcNumS_S109
            End Get
        End Property
        Public ReadOnly Property NumS_S110Column() As DataColumn
            Get
                Return dcNumS_S110
            End Get
        End Property
        Public ReadOnly Property NumS_S111Column() As DataColumn
            Get
                Return dcNumS_S111
            End Get
        End Property
        Public ReadOnly Property NumS_S113Column() As DataColumn
            Get
                ' Columns.IndexOf(NumS_S113Column) gives the column's Ordinal in this table, or -1
                ' when this table's Columns does not hold that object. The check confirms
                ' ownership before the column is used on rows of a table whose origin is
                ' uncertain.
                Return dcNumS_S113
            End Get
        End Property
        Public ReadOnly Property NumS_S113FColumn() As DataColumn
            Get
                Return dcNumS_S113F
            End Get
        End Property
        Public ReadOnly Property NumS_S113FAggColumn() As DataColumn
            Get
                ' NumS_S113, NumS_S113F, NumS_S113FAgg and NumS_S113CN share a leading name but
                ' are four separate fields. A StartsWith check on ColumnName strings would match
                ' all four at once.
                Return dcNumS_S113FAgg
            End Get
        End Property
        Public ReadOnly Property NumS_S113CNColumn() As DataColumn
            Get
                Return dcNumS_S113CN
            End Get
        End Property
        Public ReadOnly Property NumS_S150Column() As DataColumn
            Get
                ' A DataView with RowStateFilter set to DataViewRowState.ModifiedOriginal exposes
                ' the pre-edit versions of modified rows. Reading this column through those view
                ' rows gives the values as they were before the edit.
                Return dcNumS_S150
            End Get
        End Property
        Public ReadOnly Property NumS_S153Column() As DataColumn
            Get
                Return dcNumS_S153
            End Get
        End Property
        Public ReadOnly Property NumS_S156Column() As DataColumn
            Get
                ' Between BeginLoadData and EndLoadData, notifications, index upkeep and
                ' constraints are suspended while many rows are written through columns like this
                ' one. EndLoadData checks the constraints again and throws ConstraintException if
                ' a loaded value breaks one.
                Return dcNumS_S156
            End Get
        End Property
        Public ReadOnly Property NumS_S160Column() As DataColumn
            Get
                Return dcNumS_S160
            End Get
        End Property
        Public ReadOnly Property NumS_S163Column() As DataColumn
            Get
                ' Clear empties Rows but keeps Columns, so a reference taken from this accessor
                ' before Clear still works on rows added afterward. Reset removes the columns as
                ' well, and after it the old reference no longer belongs to the table.
                Return dcNumS_S163
            End Get
        End Property
        Public ReadOnly Property NumS_S171Column() As DataColumn
            Get
                Return dcNumS_S171
            End Get
        End Property
        Public ReadOnly Property NumS_S177Column() As DataColumn
            Get
                Return dcNumS_S177
            End Get
        End Property
        ''' <summary>
        ''' DataTable.Merge matches incoming columns by ColumnName, not by these object references.
        ''' Renaming a column on one side makes Merge treat it as a different column, and
        ''' MissingSchemaAction decides whether it is added or dropped.
        ''' </summary>
        Public ReadOnly Property NumS_IColumn() As DataColumn
            Get
                Return dcNumS_I
            End Get
        End Property
        Public ReadOnly Property NumS_I1Column() As DataColumn
            Get
                ' Suffixes such as I, I1, L1 and L2 recur under NumE_ further down. A NumS_ column
                ' and its NumE_ namesake are separate fields, not two views of one value.
                Return dcNumS_I1
            End Get
        End Property
        Public ReadOnly Property NumS_I2Column() As DataColumn
            Get
                Return dcNumS_I2
            End Get
        End Property
        Public ReadOnly Property NumS_MColumn() As DataColumn
            Get
                Return dcNumS_M
            End Get
        End Property
        Public ReadOnly Property NumS_MSezIIIColumn() As DataColumn
            Get
                ' The Sez suffix names, such as NumS_MSezIII next to NumS_M, are separate columns
                ' too. These getters compute no total from them.
                Return dcNumS_MSezIII
            End Get
        End Property
        Public ReadOnly Property NumS_QColumn() As DataColumn
            Get
                Return dcNumS_Q
            End Get
        End Property
        Public ReadOnly Property NumS_QSezIIIColumn() As DataColumn
            Get
                Return dcNumS_QSezIII
            End Get
        End Property
        Public ReadOnly Property NumS_QSezVIBColumn() As DataColumn
            Get
                Return dcNumS_QSezVIB
            End Get
        End Property
        Public ReadOnly Property NumS_QRigo36Column() As DataColumn
            Get
                Return dcNumS_QRigo36
            End Get
        End Property
        Public ReadOnly Property NumS_QRigo38Column() As DataColumn
            Get
                Return dcNumS_QRigo38
            End Get
        End Property
        Public ReadOnly Property NumS_QAltEColumn() As DataColumn
            Get
                ' Compute aggregates need a fitting DataType. Sum and Avg work on numeric columns
                ' and throw on a string column, and Min and Max need values that can be ordered,
                ' so check NumS_QAltEColumn.DataType before building such an expression.
                Return dcNumS_QAltE
            End Get
        End Property
        Public ReadOnly Property NumS_QRigo58Column() As DataColumn
            Get
                Return dcNumS_QRigo58
            End Get
        End Property
        Public ReadOnly Property NumS_QRigo60Column() As DataColumn
            Get
                Return dcNumS_QRigo60
            End Get
        End Property
        Public ReadOnly Property NumS_QRigo67Column() As DataColumn
            Get
                Return dcNumS_QRigo67
            End Get
        End Property
        Public ReadOnly Property NumS_QSezXXVColumn() As DataColumn
            Get
                ' A ColumnName with spaces or other special characters must be wrapped in square
                ' brackets inside filter, sort and Compute strings. Building the text as "[" &
                ' NumS_QSezXXVColumn.ColumnName & "]" covers that case, though a "]" inside the
                ' name must still be escaped with a backslash.
                Return dcNumS_QSezXXV
            End Get
        End Property
        Public ReadOnly Property NumS_VColumn() As DataColumn
            Get
                Return dcNumS_V
            End Get
        End Property
        Public ReadOnly Property NumS_VSezIColumn() As DataColumn
            Get
                Return dcNumS_VSezI
            End Get
        End Property
        Public ReadOnly Property NumS_VSezIIColumn() As DataColumn
            Get
                Return dcNumS_VSezII
            End Get
        End Property
        Public ReadOnly Property NumS_JColumn() As DataColumn
            Get
                ' A value of another type is converted to the column's DataType on assignment when
                ' possible. For example, writing the String "5" into an Int32 column stores 5, and
                ' reading it back returns an Int32, not the String.
                Return dcNumS_J
            End Get
        End Property
        Public ReadOnly Property NumS_OPColumn() As DataColumn
            Get
                Return dcNumS_OP
            End Get
        End Property
        Public ReadOnly Property NumS_JSezIColumn() As DataColumn
            Get
                Return dcNumS_JSezI
            End Get
        End Property
        Public ReadOnly Property NumS_OPSezIColumn() As DataColumn
            Get
                Return dcNumS_OPSezI
            End Get
        End Property
        Public ReadOnly Property NumS_OPSezIIColumn() As DataColumn
            Get
                Return dcNumS_OPSezII
            End Get
        End Property
        Public ReadOnly Property NumS_OPSezIIIColumn() As DataColumn
            Get
                ' Writing to this column from inside a ColumnChanged handler for the same row
                ' raises ColumnChanging and ColumnChanged again. Such a handler needs a guard, or
                ' it recurses without end.
                Return dcNumS_OPSezIII
            End Get
        End Property
        Public ReadOnly Property NumS_UColumn() As DataColumn
            Get
                Return dcNumS_U
            End Get
        End Property
        Public ReadOnly Property NumS_USezIColumn() As DataColumn
            Get
                Return dcNumS_USezI
            End Get
        End Property
        Public ReadOnly Property NumS_USezIV_TitEffColumn() As DataColumn
            Get
                Return dcNumS_USezIV_TitEff
            End Get
        End Property
        Public ReadOnly Property NumS_USezIV_CumuloColumn() As DataColumn
            Get
                Return dcNumS_USezIV_Cumulo
            End Get
        End Property
        Public ReadOnly Property NumS_USezVIAColumn() As DataColumn
            Get
                ' A DataView RowFilter that names this column is evaluated again when the cell
                ' changes. A row edited through this accessor can therefore drop out of a filtered
                ' view at once.
                Return dcNumS_USezVIA
            End Get
        End Property
        Public ReadOnly Property NumS_USezVIBColumn() As DataColumn
            Get
                Return dcNumS_USezVIB
            End Get
        End Property
        Public ReadOnly Property NumS_USezVIC_3Column() As DataColumn
            Get
                Return dcNumS_USezVIC_3
            End Get
        End Property
        Public ReadOnly Property NumS_USezVIC_4Column() As DataColumn
            Get
                Return dcNumS_USezVIC_4
            End Get
        End Property
        Public ReadOnly Property NumS_USezVIC_5Column() As DataColumn
            Get
                Return dcNumS_USezVIC_5
            End Get
        End Property
        ''' <summary>
        ''' If a column is removed with Columns.Remove, this getter still returns the removed
        ''' object, but bridator Table property becomes Nothing. Any row access through it then throws.
        ''' </summary>
        Public ReadOnly Property NumS_KColumn() As DataColumn
            Get
                Return dcNumS_K
            End Get
        End Property
        Public ReadOnly Property NumS_K1Column() As DataColumn
            Get
                Return dcNumS_K1
            End Get
        End Property
        Public ReadOnly Property NumS_K2Column() As DataColumn
            Get
                ' Select returns an array of DataRow references. Later writes through this column
                ' show up in those same objects, but rows added to the table afterward are not in
                ' the array, and a row deleted later is still referenced by it.
                Return dcNumS_K2
            End Get
        End Property
        Public ReadOnly Property NumS_K3Column() As DataColumn
            Get
                Return dcNumS_K3
            End Get
        End Property
        Public ReadOnly Property NumS_K5Column() As DataColumn
            Get
                Return dcNumS_K5
            End Get
        End Property
        Public ReadOnly Property NumS_ZColumn() As DataColumn
            Get
                ' Rows.Find looks rows up by PrimaryKey values, not by this column. To search on
                ' this column, use Select with a filter, or use a DataView sorted on it and call
                ' the view's Find.
                Return dcNumS_Z
            End Get
        End Property
        Public ReadOnly Property NumS_IrapColumn() As DataColumn
            Get
                Return dcNumS_Irap
            End Get
        End Property
        Public ReadOnly Property NumS_Irap_SezVColumn() As DataColumn
            Get
                ' In a DataView sorted on this column, changing the cell moves the row to its new
                ' sorted position. An index into the view taken before the change can refer to a
                ' different row afterward.
                Return dcNumS_Irap_SezV
            End Get
        End Property
        Public ReadOnly Property NumS_IrapIRColumn() As DataColumn
            Get
                Return dcNumS_IrapIR
            End Get
        End Property
        Public ReadOnly Property NumS_IrapISColumn() As DataColumn
            Get
                Return dcNumS_IrapIS
            End Get
        End Property
        Public ReadOnly Property NumS_ACColumn() As DataColumn
            Get
                Return dcNumS_AC
            End Get
        End Property
        Public ReadOnly Property NumS_FCColumn() As DataColumn
            Get
                Return dcNumS_FC
            End Get
        End Property
        Public ReadOnly Property NumS_DIColumn() As DataColumn
            Get
                Return dcNumS_DI
            End Get
        End Property
        Public ReadOnly Property NumS_TRColumn() As DataColumn
            Get
                Return dcNumS_TR
            End Get
        End Property
        Public ReadOnly Property NumS_CEColumn() As DataColumn
            Get
                Return dcNumS_CE
            End Get
        End Property
        Public ReadOnly Property NumS_CESezIColumn() As DataColumn
            Get
                Return dcNumS_CESezI
            End Get
        End Property
        Public ReadOnly Property NumS_CESezI_BColumn() As DataColumn
            Get
                Return dcNumS_CESezI_B
            End Get
        End Property
        Public ReadOnly Property NumS_CESezIIColumn() As DataColumn
            Get
                Return dcNumS_CESezII
            End Get
        End Property
        Public ReadOnly Property NumS_CESezII_BColumn() As DataColumn
            Get
                Return dcNumS_CESezII_B
            End Get
        End Property
        Public ReadOnly Property NumS_CESezII_CColumn() As DataColumn
            Get
                Return dcNumS_CESezII_C
            End Get
        End Property
        ''' <summary>
        ''' The TN, GN and GC runs each carry a matching Sez run, from SezIII to SezVII, and GC also
        ''' has SezIX. Every name maps to its own field, so code that copies one run to another must
        ''' pair the accessors one by one.
        ''' </summary>
        Public ReadOnly Property NumS_TNColumn() As DataColumn
            Get
                Return dcNumS_TN
            End Get
        End Property
        Public ReadOnly Property NumS_TNSezIIIColumn() As DataColumn
            Get
                Return dcNumS_TNSezIII
            End Get
        End Property
        Public ReadOnly Property NumS_TNSezIVColumn() As DataColumn
            Get
                Return dcNumS_TNSezIV
            End Get
        End Property
        Public ReadOnly Property NumS_TNSezVColumn() As DataColumn
            Get
                Return dcNumS_TNSezV
            End Get
        End Property
        Public ReadOnly Property NumS_TNSezVIColumn() As DataColumn
            Get
                Return dcNumS_TNSezVI
            End Get
        End Property
        Public ReadOnly Property NumS_TNSezVIIColumn() As DataColumn
            Get
                Return dcNumS_TNSezVII
            End Get
        End Property
        Public ReadOnly Property NumS_GNColumn() As DataColumn
            Get
                Return dcNumS_GN
            End Get
        End Property
        Public ReadOnly Property NumS_GNSezIIIColumn() As DataColumn
            Get
                Return dcNumS_GNSezIII
            End Get
        End Property
        Public ReadOnly Property NumS_GNSezIVColumn() As DataColumn
            Get
                Return dcNumS_GNSezIV
            End Get
        End Property
        Public ReadOnly Property NumS_GNSezVColumn() As DataColumn
            Get
                Return dcNumS_GNSezV
            End Get
        End Property
        Public ReadOnly Property NumS_GNSezVIColumn() As DataColumn
            Get
                Return dcNumS_GNSezVI
            End Get
        End Property
        Public ReadOnly Property NumS_GNSezVIIColumn() As DataColumn
            Get
                Return dcNumS_GNSezVII
            End Get
        End Property
        Public ReadOnly Property NumS_GCColumn() As DataColumn
            Get
                Return dcNumS_GC
            End Get
        End Property
        Public ReadOnly Property NumS_GCSezIIIColumn() As DataColumn
            Get
                Return dcNumS_GCSezIII
            End Get
        End Property
        Public ReadOnly Property NumS_GCSezIVColumn() As DataColumn
            Get
                Return dcNumS_GCSezIV
            End Get
        End Property
        Public ReadOnly Property NumS_GCSezVColumn() As DataColumn
            Get
                Return dcNumS_GCSezV
            End Get
        End Property
        Public ReadOnly Property NumS_GCSezVIColumn() As DataColumn
            Get
                Return dcNumS_GCSezVI
            End Get
        End Property
        Public ReadOnly Property NumS_GCSezVIIColumn() As DataColumn
            Get
                Return dcNumS_GCSezVII
            End Get
        End Property
        Public ReadOnly Property NumS_GCSezIXColumn() As DataColumn
            Get
                Return dcNumS_GCSezIX
            End Get
        End Property
        Public ReadOnly Property NumS_NIColumn() As DataColumn
            Get
                Return dcNumS_NI
            End Get
        End Property
        Public ReadOnly Property NumS_NI_SezIColumn() As DataColumn
            Get
                Return dcNumS_NI_SezI
            End Get
        End Property
        Public ReadOnly Property NumS_NI_SezIIColumn() As DataColumn
            Get
                Return dcNumS_NI_SezII
            End Get
        End Property
        Public ReadOnly Property NumS_NI_SezIIIColumn() As DataColumn
            Get
                Return dcNumS_NI_SezIII
            End Get
        End Property
        Public ReadOnly Property NumS_PNColumn() As DataColumn
            Get
                Return dcNumS_PN
            End Get
        End Property
        Public ReadOnly Property NumS_PNSezIVColumn() As DataColumn
            Get
                Return dcNumS_PNSezIV
            End Get
        End Property
        Public ReadOnly Property NumS_PNSezVColumn() As DataColumn
            Get
                Return dcNumS_PNSezV
            End Get
        End Property
        Public ReadOnly Property NumS_PNSezVIColumn() As DataColumn
            Get
                Return dcNumS_PNSezVI
            End Get
        End Property
        Public ReadOnly Property NumS_PNSezVIIColumn() As DataColumn
            Get
                Return dcNumS_PNSezVII
            End Get
        End Property
        ''' <summary>
        ''' A DataTable is documented as safe only for concurrent reads. Writes through any of these
        ''' columns from more than one thread must be serialized by the caller.
        ''' </summary>
        Public ReadOnly Property S_NumTerColumn() As DataColumn
            Get
                Return dcS_NumTer
            End Get
        End Property
        ''' <summary>
        ''' S_NumTer and S_NumFab here, and NumE_Ter and NumE_Fab further down, are four separate
        ''' columns. These getters do nothing to keep them in step.
        ''' </summary>
        Public ReadOnly Property S_NumFabColumn() As DataColumn
            Get
                Return dcS_NumFab
            End Get
        End Property
        ''' <summary>
        ''' Distinguishing "no value" must rely on IsNull or DBNull.Value. A DateTime placeholder
        ''' such as DateTime.MinValue is a stored value, not a null, and IsNull reports False for
        ''' it.
        ''' </summary>
        Public ReadOnly Property Var_DataColumn() As DataColumn
            Get
                Return dcVar_Data
            End Get
        End Property
        ''' <summary>
        ''' Setting a row's cell to Nothing stores the column's DefaultValue, or DBNull when no
        ''' default is set. Writing DBNull.Value directly is the explicit way to clear a cell.
        ''' </summary>
        Public ReadOnly Property Var_OraColumn() As DataColumn
            Get
                Return dcVar_Ora
            End Get
        End Property
        Public ReadOnly Property Var_SiglaOpColumn() As DataColumn
            Get
                Return dcVar_SiglaOp
            End Get
        End Property
        ''' <summary>
        ''' The names Var_Data, Var_Ora and Var_SiglaOp come back with _Studi and _Red suffixes, and
        ''' each is backed by its own field. Writing one trio leaves the other trios as they were
        ''' unless the calling code writes them too.
        ''' </summary>
        Public ReadOnly Property Var_Data_StudiColumn() As DataColumn
            Get
                Return dcVar_Data_Studi
            End Get
        End Property
        Public ReadOnly Property Var_Ora_StudiColumn() As DataColumn
            Get
                Return dcVar_Ora_Studi
            End Get
        End Property
        Public ReadOnly Property Var_SiglaOp_StudiColumn() As DataColumn
            Get
                Return dcVar_SiglaOp_Studi
            End Get
        End Property
        Public ReadOnly Property Var_Data_RedColumn() As DataColumn
            Get
                Return dcVar_Data_Red
            End Get
        End Property
        Public ReadOnly Property Var_Ora_RedColumn() As DataColumn
            Get
                Return dcVar_Ora_Red
            End Get
        End Property
        Public ReadOnly Property Var_SiglaOp_RedColumn() As DataColumn
            Get
                Return dcVar_SiglaOp_Red
            End Get
        End Property
        ''' <summary>
        ''' Changing DataType on the returned column after the table holds rows throws
        ''' ArgumentException. Type changes must happen before any data is loaded.
        ''' </summary>
        Public ReadOnly Property DatCtrlColumn() As DataColumn
            Get
                Return dcDatCtrl
            End Get
        End Property
        ''' <summary>
        ''' The twelve unsuffixed names, Var_Data, Var_Ora and Var_SiglaOp plus the run from DatCtrl
        ''' to SiglaOp_Sca, recur below with an _Irap suffix and again with a _CNM suffix. Together
        ''' they give three parallel sets of twelve columns, each column with its own field.
        ''' </summary>
        Public ReadOnly Property OraCtrlColumn() As DataColumn
            Get
                Return dcOraCtrl
            End Get
        End Property
        Public ReadOnly Property SiglaOpCtrlColumn() As DataColumn
            Get
                Return dcSiglaOpCtrl
            End Get
        End Property
        Public ReadOnly Property Data_StaColumn() As DataColumn
            Get
                ' If this column is of type DateTime, DateTimeMode decides whether values are
                ' serialized as local, UTC or unspecified time. Once rows exist, the mode can be
                ' changed only between Unspecified and UnspecifiedLocal, and other changes throw.
                Return dcData_Sta
            End Get
        End Property
        Public ReadOnly Property Ora_StaColumn() As DataColumn
            Get
                Return dcOra_Sta
            End Get
        End Property
        Public ReadOnly Property SiglaOp_StaColumn() As DataColumn
            Get
                Return dcSiglaOp_Sta
            End Get
        End Property
        Public ReadOnly Property DatVarFornColumn() As DataColumn
            Get
                Return dcDatVarForn
            End Get
        End Property
        Public ReadOnly Property OraVarFornColumn() As DataColumn
            Get
                Return dcOraVarForn
            End Get
        End Property
        ''' <summary>
        ''' If this column holds strings and has MaxLength set, assigning a longer string throws
        ''' ArgumentException at the moment of the write. A MaxLength of -1 means no limit.
        ''' </summary>
        Public ReadOnly Property SiglaOp_ScaColumn() As DataColumn
            Get
                Return dcSiglaOp_Sca
            End Get
        End Property
        Public ReadOnly Property Var_Data_IrapColumn() As DataColumn
            Get
                Return dcVar_Data_Irap
            End Get
        End Property
        Public ReadOnly Property Var_Ora_IrapColumn() As DataColumn
            Get
                Return dcVar_Ora_Irap
            End Get
        End Property
        Public ReadOnly Property Var_SiglaOp_IrapColumn() As DataColumn
            Get
                Return dcVar_SiglaOp_Irap
            End Get
        End Property
        Public ReadOnly Property DatCtrl_IrapColumn() As DataColumn
            Get
                Return dcDatCtrl_Irap
            End Get
        End Property
        Public ReadOnly Property OraCtrl_IrapColumn() As DataColumn
            Get
                Return dcOraCtrl_Irap
            End Get
        End Property
        Public ReadOnly Property SiglaOpCtrl_IrapColumn() As DataColumn
            Get
                Return dcSiglaOpCtrl_Irap
            End Get
        End Property
        Public ReadOnly Property Data_Sta_IrapColumn() As DataColumn
            Get
                Return dcData_Sta_Irap
            End Get
        End Property
        Public ReadOnly Property Ora_Sta_IrapColumn() As DataColumn
            Get
                Return dcOra_Sta_Irap
            End Get
        End Property
        Public ReadOnly Property SiglaOp_Sta_IrapColumn() As DataColumn
            Get
                Return dcSiglaOp_Sta_Irap
            End Get
        End Property
        Public ReadOnly Property DatVarForn_IrapColumn() As DataColumn
            Get
                Return dcDatVarForn_Irap
            End Get
        End Property
        Public ReadOnly Property OraVarForn_IrapColumn() As DataColumn
            Get
                Return dcOraVarForn_Irap
            End Get
        End Property
        Public ReadOnly Property SiglaOp_Sca_IrapColumn() As DataColumn
            Get
                Return dcSiglaOp_Sca_Irap
            End Get
        End Property
        Public ReadOnly Property Var_Data_CNMColumn() As DataColumn
            Get
                ' The _CNM set mirrors the _Irap set name for name. A helper that handles one set
                ' can take its columns as parameters and be called once with each set's accessors.
                Return dcVar_Data_CNM
            End Get
        End Property
        Public ReadOnly Property Var_Ora_CNMColumn() As DataColumn
            Get
                Return dcVar_Ora_CNM
            End Get
        End Property
        Public ReadOnly Property Var_SiglaOp_CNMColumn() As DataColumn
            Get
                Return dcVar_SiglaOp_CNM
            End Get
        End Property
        Public ReadOnly Property DatCtrl_CNMColumn() As DataColumn
            Get
                Return dcDatCtrl_CNM
            End Get
        End Property
        Public ReadOnly Property OraCtrl_CNMColumn() As DataColumn
            Get
                Return dcOraCtrl_CNM
            End Get
        End Property
        Public ReadOnly Property SiglaOpCtrl_CNMColumn() As DataColumn
            Get
                Return dcSiglaOpCtrl_CNM
            End Get
        End Property
        Public ReadOnly Property Data_Sta_CNMColumn() As DataColumn
            Get
                Return dcData_Sta_CNM
            End Get
        End Property
        Public ReadOnly Property Ora_Sta_CNMColumn() As DataColumn
            Get
                Return dcOra_Sta_CNM
            End Get
        End Property
        Public ReadOnly Property SiglaOp_Sta_CNMColumn() As DataColumn
            Get
                Return dcSiglaOp_Sta_CNM
            End Get
        End Property
        Public ReadOnly Property DatVarForn_CNMColumn() As DataColumn
            Get
                Return dcDatVarForn_CNM
            End Get
        End Property
        Public ReadOnly Property OraVarForn_CNMColumn() As DataColumn
            Get
                Return dcOraVarForn_CNM
            End Get
        End Property
        Public ReadOnly Property SiglaOp_Sca_CNMColumn() As DataColumn
            Get
                Return dcSiglaOp_Sca_CNM
            End Get
        End Property
        Public ReadOnly Property DatVarRERFRGColumn() As DataColumn
            Get
                ' If this column holds DateTime values, a date literal in a filter must sit
                ' between # signs. Formatting the date with CultureInfo.InvariantCulture keeps
                ' month and day in the order the expression parser reads them.
                Return dcDatVarRERFRG
            End Get
        End Property
        Public ReadOnly Property OraVarRERFRGColumn() As DataColumn
            Get
                Return dcOraVarRERFRG
            End Get
        End Property
        Public ReadOnly Property DatVarGerColumn() As DataColumn
            Get
                Return dcDatVarGer
            End Get
        End Property
        Public ReadOnly Property OraVarGerColumn() As DataColumn
            Get
                Return dcOraVarGer
            End Get
        End Property
        Public ReadOnly Property DatVarF24Column() As DataColumn
            Get
                Return dcDatVarF24
            End Get
        End Property
        Public ReadOnly Property OraVarF24Column() As DataColumn
            Get
                Return dcOraVarF24
            End Get
        End Property
        ''' <summary>
        ''' A value written through this column is validated against the column's DataType at
        ''' assignment time. A value that cannot be converted throws ArgumentException when the row
        ''' is set, not when changes are saved.
        ''' </summary>
        Public ReadOnly Property ImpTelemColumn() As DataColumn
            Get
                Return dcImpTelem
            End Get
        End Property
        Public ReadOnly Property DichStudiChiusaColumn() As DataColumn
            Get
                ' If DichStudiChiusaColumn holds Boolean values, a filter tests it as ColumnName &
                ' " = True". A row whose cell is DBNull matches neither True nor False, so finding
                ' those rows needs "IS NULL".
                Return dcDichStudiChiusa
            End Get
        End Property
        Public ReadOnly Property DichStudiAnamaliaColumn() As DataColumn
            Get
                Return dcDichStudiAnamalia
            End Get
        End Property
        Public ReadOnly Property DichStudiStampataColumn() As DataColumn
            Get
                Return dcDichStudiStampata
            End Get
        End Property
        ''' <summary>
        ''' Sort expressions on a DataView also take ColumnName. Sorting on a column that contains
        ''' DBNull places those rows first in ascending order.
        ''' </summary>
        Public ReadOnly Property NumM_BaseColumn() As DataColumn
            Get
                Return dcNumM_Base
            End Get
        End Property
        Public ReadOnly Property NumM_NFColumn() As DataColumn
            Get
                ' Outside BeginEdit, each assignment through a column like this one raises its own
                ' RowChanging and RowChanged. Writing many NumM_ columns between BeginEdit and
                ' EndEdit raises a single pair for the whole batch.
                Return dcNumM_NF
            End Get
        End Property
        Public ReadOnly Property NumM_NRColumn() As DataColumn
            Get
                Return dcNumM_NR
            End Get
        End Property
        Public ReadOnly Property NumM_MFColumn() As DataColumn
            Get
                Return dcNumM_MF
            End Get
        End Property
        Public ReadOnly Property NumM_MRColumn() As DataColumn
            Get
                Return dcNumM_MR
            End Get
        End Property
        Public ReadOnly Property NumM_MXColumn() As DataColumn
            Get
                Return dcNumM_MX
            End Get
        End Property
        Public ReadOnly Property NumM_MX_SezIColumn() As DataColumn
            Get
                Return dcNumM_MX_SezI
            End Get
        End Property
        Public ReadOnly Property NumM_CNColumn() As DataColumn
            Get
                Return dcNumM_CN
            End Get
        End Property
        Public ReadOnly Property NumM_CSColumn() As DataColumn
            Get
                Return dcNumM_CS
            End Get
        End Property
        Public ReadOnly Property NumM_CS_SezIIIColumn() As DataColumn
            Get
                Return dcNumM_CS_SezIII
            End Get
        End Property
        Public ReadOnly Property NumM_CS_SezIVColumn() As DataColumn
            Get
                Return dcNumM_CS_SezIV
            End Get
        End Property
        Public ReadOnly Property NumM_CS19Column() As DataColumn
            Get
                Return dcNumM_CS19
            End Get
        End Property
        Public ReadOnly Property NumM_CS23Column() As DataColumn
            Get
                Return dcNumM_CS23
            End Get
        End Property
        Public ReadOnly Property NumM_CS25Column() As DataColumn
            Get
                Return dcNumM_CS25
            End Get
        End Property
        Public ReadOnly Property NumM_CSNumDichIntColumn() As DataColumn
            Get
                Return dcNumM_CSNumDichInt
            End Get
        End Property
        Public ReadOnly Property NumM_NEColumn() As DataColumn
            Get
                ' Merge(other, True) leaves values already edited in this table untouched for rows
                ' matched by PrimaryKey. With False, the incoming values overwrite them.
                Return dcNumM_NE
            End Get
        End Property
        Public ReadOnly Property NumM_MEColumn() As DataColumn
            Get
                Return dcNumM_ME
            End Get
        End Property
        Public ReadOnly Property NumM_CCColumn() As DataColumn
            Get
                Return dcNumM_CC
            End Get
        End Property
        Public ReadOnly Property NumM_CKColumn() As DataColumn
            Get
                Return dcNumM_CK
            End Get
        End Property
        Public ReadOnly Property NumM_NCColumn() As DataColumn
            Get
                Return dcNumM_NC
            End Get
        End Property
        Public ReadOnly Property NumM_MCColumn() As DataColumn
            Get
                Return dcNumM_MC
            End Get
        End Property
        Public ReadOnly Property NumM_NE_SezIAColumn() As DataColumn
            Get
                Return dcNumM_NE_SezIA
            End Get
        End Property
        Public ReadOnly Property NumM_NE_SezIBColumn() As DataColumn
            Get
                Return dcNumM_NE_SezIB
            End Get
        End Property
        Public ReadOnly Property NumM_NE_SezICColumn() As DataColumn
            Get
                Return dcNumM_NE_SezIC
            End Get
        End Property
        Public ReadOnly Property NumM_NF_SezIColumn() As DataColumn
            Get
                Return dcNumM_NF_SezI
            End Get
        End Property
        Public ReadOnly Property NumM_NF_SezIIIColumn() As DataColumn
            Get
                Return dcNumM_NF_SezIII
            End Get
        End Property
        Public ReadOnly Property NumM_NF_SezIVColumn() As DataColumn
            Get
                Return dcNumM_NF_SezIV
            End Get
        End Property
        Public ReadOnly Property NumM_NF_SezV_NazColumn() As DataColumn
            Get
                Return dcNumM_NF_SezV_Naz
            End Get
        End Property
        Public ReadOnly Property NumM_NR_SezIColumn() As DataColumn
            Get
                Return dcNumM_NR_SezI
            End Get
        End Property
        ''' <summary>
        ''' AcceptChanges on the whole table commits this column's edits in every row at once. After
        ''' it, the Original version no longer holds any pre-edit value.
        ''' </summary>
        Public ReadOnly Property NumM_NR_SezIIColumn() As DataColumn
            Get
                Return dcNumM_NR_SezII
            End Get
        End Property
        Public ReadOnly Property NumM_NXColumn() As DataColumn
            Get
                Return dcNumM_NX
            End Get
        End Property
        Public ReadOnly Property NumM_NX_SezIColumn() As DataColumn
            Get
                Return dcNumM_NX_SezI
            End Get
        End Property
        Public ReadOnly Property NumM_NX_SezIIColumn() As DataColumn
            Get
                Return dcNumM_NX_SezII
            End Get
        End Property
        Public ReadOnly Property NumM_NX_SezIIIColumn() As DataColumn
            Get
                Return dcNumM_NX_SezIII
            End Get
        End Property
        Public ReadOnly Property NumM_NX_SezIVColumn() As DataColumn
            Get
                Return dcNumM_NX_SezIV
            End Get
        End Property
        Public ReadOnly Property NumM_NX_SezVColumn() As DataColumn
            Get
                Return dcNumM_NX_SezV
            End Get
        End Property
        Public ReadOnly Property NumM_NX_SezVIColumn() As DataColumn
            Get
                Return dcNumM_NX_SezVI
            End Get
        End Property
        Public ReadOnly Property NumM_NX_SezVIIColumn() As DataColumn
            Get
                Return dcNumM_NX_SezVII
            End Get
        End Property
        Public ReadOnly Property NumM_NX_SezVIIIColumn() As DataColumn
            Get
                Return dcNumM_NX_SezVIII
            End Get
        End Property
        Public ReadOnly Property NumM_NX_SezIXColumn() As DataColumn
            Get
                Return dcNumM_NX_SezIX
            End Get
        End Property
        Public ReadOnly Property NumM_NX_SezXAColumn() As DataColumn
            Get
                Return dcNumM_NX_SezXA
            End Get
        End Property
        Public ReadOnly Property NumM_NX_SezXBColumn() As DataColumn
            Get
                Return dcNumM_NX_SezXB
            End Get
        End Property
        ''' <summary>
        ''' Columns(name) falls back to a case-insensitive match, so a differently cased spelling of
        ''' this ColumnName still finds the column. When two names differ only by case, the exact
        ''' case is required.
        ''' </summary>
        Public ReadOnly Property NumM_NX_SezXIColumn() As DataColumn
            Get
                Return dcNumM_NX_SezXI
            End Get
        End Property
        Public ReadOnly Property NumM_NX_SezXIIColumn() As DataColumn
            Get
                Return dcNumM_NX_SezXII
            End Get
        End Property
        Public ReadOnly Property NumM_NX_SezXIIIColumn() As DataColumn
            Get
                Return dcNumM_NX_SezXIII
            End Get
        End Property
        Public ReadOnly Property NumM_NX_SezXIVColumn() As DataColumn
            Get
                Return dcNumM_NX_SezXIV
            End Get
        End Property
        Public ReadOnly Property NumM_ME_SezIColumn() As DataColumn
            Get
                Return dcNumM_ME_SezI
            End Get
        End Property
        Public ReadOnly Property NumM_ME_SezIAColumn() As DataColumn
            Get
                Return dcNumM_ME_SezIA
            End Get
        End Property
        Public ReadOnly Property NumM_ME_SezIBColumn() As DataColumn
            Get
                Return dcNumM_ME_SezIB
            End Get
        End Property
        Public ReadOnly Property NumM_ME_SezICColumn() As DataColumn
            Get
                Return dcNumM_ME_SezIC
            End Get
        End Property
        Public ReadOnly Property NumM_ME_SezIIColumn() As DataColumn
            Get
                Return dcNumM_ME_SezII
            End Get
        End Property
        Public ReadOnly Property NumM_MF_SezIColumn() As DataColumn
            Get
                Return dcNumM_MF_SezI
            End Get
        End Property
        Public ReadOnly Property NumM_MR_SezI_AColumn() As DataColumn
            Get
                ' If AutoIncrement is True on this column, NewRow fills it. With AutoIncrementSeed
                ' 1 and AutoIncrementStep 1, three new rows get 1, 2 and 3; with seed -1 and step
                ' -1 they get -1, -2 and -3.
                Return dcNumM_MR_SezI_A
            End Get
        End Property
        Public ReadOnly Property NumM_MR_SezI_BColumn() As DataColumn
            Get
                Return dcNumM_MR_SezI_B
            End Get
        End Property
        Public ReadOnly Property NumM_MR_SezIIColumn() As DataColumn
            Get
                Return dcNumM_MR_SezII
            End Get
        End Property
        Public ReadOnly Property NumM_MX_SezIIColumn() As DataColumn
            Get
                Return dcNumM_MX_SezII
            End Get
        End Property
        Public ReadOnly Property NumM_MX_SezIIIColumn() As DataColumn
            Get
                Return dcNumM_MX_SezIII
            End Get
        End Property
        Public ReadOnly Property NumM_MX_SezIVColumn() As DataColumn
            Get
                Return dcNumM_MX_SezIV
            End Get
        End Property
        Public ReadOnly Property NumM_CC_SezIColumn() As DataColumn
            Get
                Return dcNumM_CC_SezI
            End Get
        End Property
        Public ReadOnly Property NumM_CC_SezIIColumn() As DataColumn
            Get
                Return dcNumM_CC_SezII
            End Get
        End Property
        Public ReadOnly Property NumM_CK_SezIColumn() As DataColumn
            Get
                Return dcNumM_CK_SezI
            End Get
        End Property
        Public ReadOnly Property NumM_CK_SezIIColumn() As DataColumn
            Get
                Return dcNumM_CK_SezII
            End Get
        End Property
        Public ReadOnly Property NumM_CS65Column() As DataColumn
            Get
                Return dcNumM_CS65
            End Get
        End Property
        ''' <summary>
        ''' Row.GetColumnError and SetColumnError accept this same column object. This lets
        ''' validation messages be attached per cell without repeating the column name.
        ''' </summary>
        Public ReadOnly Property NumE_BaseColumn() As DataColumn
            Get
                Return dcNumE_Base
            End Get
        End Property
        Public ReadOnly Property NumE_TerColumn() As DataColumn
            Get
                Return dcNumE_Ter
            End Get
        End Property
        Public ReadOnly Property NumE_FabColumn() As DataColumn
            Get
                Return dcNumE_Fab
            End Get
        End Property
        Public ReadOnly Property NumE_CColumn() As DataColumn
            Get
                ' Namespace and Prefix on this column affect only how it is written to and read
                ' from XML. Filters, sorting and row access through this accessor ignore them.
                Return dcNumE_C
            End Get
        End Property
        Public ReadOnly Property NumE_DColumn() As DataColumn
            Get
                Return dcNumE_D
            End Get
        End Property
        Public ReadOnly Property NumE_EColumn() As DataColumn
            Get
                Return dcNumE_E
            End Get
        End Property
        Public ReadOnly Property NumE_FColumn() As DataColumn
            Get
                Return dcNumE_F
            End Get
        End Property
        Public ReadOnly Property NumE_GColumn() As DataColumn
            Get
                Return dcNumE_G
            End Get
        End Property
        Public ReadOnly Property NumE_HColumn() As DataColumn
            Get
                Return dcNumE_H
            End Get
        End Property
        Public ReadOnly Property NumE_HSezIColumn() As DataColumn
            Get
                ' After SetColumnError on this column, row.HasErrors and the table's HasErrors
                ' become True, and GetErrors lists the row. ClearErrors on the row removes the
                ' messages again.
                Return dcNumE_HSezI
            End Get
        End Property
        Public ReadOnly Property NumE_HSezIIColumn() As DataColumn
            Get
                Return dcNumE_HSezII
            End Get
        End Property
        Public ReadOnly Property NumE_IColumn() As DataColumn
            Get
                Return dcNumE_I
            End Get
        End Property
        Public ReadOnly Property NumE_LColumn() As DataColumn
            Get
                Return dcNumE_L
            End Get
        End Property
        Public ReadOnly Property NumE_L1Column() As DataColumn
            Get
                Return dcNumE_L1
            End Get
        End Property
        ''' <summary>
        ''' Removing rows from Rows inside a For Each over Rows throws InvalidOperationException on
        ''' the next step. Delete on an Unchanged or Modified row only marks it Deleted, and reading
        ''' this column on it afterward needs DataRowVersion.Original. Delete on an Added row
        ''' removes the row outright and breaks the loop as well.
        ''' </summary>
        Public ReadOnly Property NumE_L2Column() As DataColumn
            Get
                ' The table implements the non-generic IEnumerable, so For Each over it yields
                ' Object. Under Option Strict each item has to be cast to bridator row type before
                ' columns can be read through it.
                Return dcNumE_L2
            End Get
        End Property

    End Class

End Class
