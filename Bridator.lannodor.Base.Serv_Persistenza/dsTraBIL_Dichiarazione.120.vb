Imports System
Imports System.Data

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_008DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Typed accessors for the columns of this table. Each one hands back the DataColumn
        ''' object itself, not a cell value, so it is meant for indexing rows, as in
        ''' row(tbl.FLAGColumn), for building filters, or for reading column metadata.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' No check is made here. If the backing field has never been assigned, the
                ' getter returns Nothing, and the error surfaces later: indexing a row with a
                ' Nothing column throws, not this property.
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' Indexing a DataRow with a column taken from this table works only for rows that
        ''' belong to this table. A row from another table raises an ArgumentException, even
        ''' when that table has a column of the same name.
        ''' </summary>
        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                ' row(DataVarColumn) returns an Object, and an empty cell comes back as
                ' DBNull.Value, not Nothing. A direct CType or CDate of that value throws
                ' InvalidCastException. Check row.IsNull(DataVarColumn) first; it takes the column
                ' object and does no name lookup.
                Return dcDataVar
            End Get
        End Property

        ''' <summary>
        ''' Every call returns the same reference held in the field. Comparing two results with
        ''' Is stays true as long as the field is not reassigned.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                ' Inside ColumnChanging or ColumnChanged handlers, e.Column Is OraVarColumn holds
                ' for changes to this cell, because the event carries the column object the table
                ' holds. Comparing by ColumnName gives the same answer but stops matching if the
                ' name is ever changed.
                Return dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' ReadOnly stops callers from replacing the column through this property. The returned
        ''' object is still the one the table holds, though, so changing bridator properties, such as
        ''' ColumnName or DefaultValue, changes the table's schema for every user of it.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                ' If the returned column's ReadOnly flag is set to True, any later
                ' row(FlagEditColumn) = value on a row already in the table throws
                ' ReadOnlyException. A row from NewRow that has not yet been added can still be
                ' assigned.
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' Callers reach columns through these property names, so renaming a property breaks
        ''' them at compile time. The column's own ColumnName, which DataRow lookups by string
        ''' and data binding use, does not change with it.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                ' row(ChiavePadreColumn, DataRowVersion.Original) gives the value as of the last
                ' AcceptChanges. It throws VersionNotFoundException for a row in the Added state,
                ' because such a row has no original version yet.
                Return dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' Indexing with the column object skips the string search that row("name") performs. That
        ''' search tries an exact match, then a case-insensitive one, and throws ArgumentException
        ''' when no column matches.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                ' If this column is put in the table's PrimaryKey array, Rows.Find looks rows up
                ' by its value. Adding a second row with the same value then throws
                ' ConstraintException.
                Return dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' The order in which these properties are declared has no bearing on column ordinals.
        ''' Only the order in which the columns were added to the table's Columns collection
        ''' decides row.ItemArray positions and index-based access.
        ''' </summary>
        Public ReadOnly Property A2Column() As DataColumn
            Get
                ' A2Column.Ordinal reports the column's current position in Columns and returns -1
                ' once the column no longer belongs to any table.
                Return dcA2
            End Get
        End Property

        ''' <summary>
        ''' Columns.Remove sets the removed column's Table property to Nothing. This getter still
        ''' returns that detached object unless the field is reassigned, and indexing a row with it
        ''' then throws ArgumentException.
        ''' </summary>
        Public ReadOnly Property A3Column() As DataColumn
            Get
                ' A value assigned through this column is converted to the column's DataType. A
                ' value that cannot be converted, such as non-numeric text for a numeric column,
                ' throws ArgumentException naming the column, and the cell keeps its old value.
                Return dcA3
            End Get
        End Property

        ''' <summary>
        ''' With AllowDBNull set to False on this column, storing DBNull.Value in it throws
        ''' NoNullAllowedException. So does adding a row that leaves it empty when there is no
        ''' DefaultValue.
        ''' </summary>
        Public ReadOnly Property A4Column() As DataColumn
            Get
                ' DefaultValue is copied only into rows created after it is set, through NewRow.
                ' Rows already in the table keep what they hold.
                Return dcA4
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Select and DataView.RowFilter parse expressions that use ColumnName, so a
        ''' filter on this column is written with A5Column.ColumnName. A name containing spaces or
        ''' special characters must be wrapped in square brackets.
        ''' </summary>
        Public ReadOnly Property A5Column() As DataColumn
            Get
                ' In a filter, a DBNull cell is matched only by "IS NULL" or by IsNull(name, 0)
                ' style tests. A plain comparison such as "= 0" does not select rows whose cell is
                ' empty.
                Return dcA5
            End Get
        End Property

        ''' <summary>
        ''' Compute("Sum(name)", filter) over this column returns DBNull.Value, not 0, when no row
        ''' passes the filter. The result needs the same DBNull check as a cell value before it is
        ''' cast.
        ''' </summary>
        Public ReadOnly Property A52Column() As DataColumn
            Get
                ' Merge pairs incoming columns with this table's columns by ColumnName, not by
                ' reference. Values reach this column only from a source column with the same
                ' name; with MissingSchemaAction.Add, an unknown name adds a new column instead.
                Return dcA52
            End Get
        End Property

        ''' <summary>
        ''' row.Field(Of Decimal?)(A51Column), from System.Data.DataSetExtensions, turns DBNull into
        ''' Nothing for a nullable T. With a non-nullable value type T and an empty cell it throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property A51Column() As DataColumn
            Get
                ' row.SetField(A51Column, Nothing) stores DBNull.Value, which afterwards makes
                ' row.IsNull(A51Column) return True.
                Return dcA51
            End Get
        End Property

        ''' <summary>
        ''' row.SetColumnError(DiffArroPosColumn, text) attaches a message to this one cell and
        ''' makes row.HasErrors True. GetColumnError reads the message back, and ClearErrors removes
        ''' it.
        ''' </summary>
        Public ReadOnly Property DiffArroPosColumn() As DataColumn
            Get
                ' RejectChanges on a row restores this column's value from the last AcceptChanges;
                ' a row in the Added state is removed from the table instead.
                Return dcDiffArroPos
            End Get
        End Property

        ''' <summary>
        ''' WriteXml names the element or attribute for this column after ColumnName, and
        ''' ColumnMapping decides which of the two it is. A column mapped as MappingType.Hidden is
        ''' left out.
        ''' </summary>
        Public ReadOnly Property A51AltroColumn() As DataColumn
            Get
                ' Caption equals ColumnName until it is set. Setting it changes no lookup, filter
                ' or sort, since all of those go by ColumnName.
                Return dcA51Altro
            End Get
        End Property

        Public ReadOnly Property AColumn() As DataColumn
            Get
                ' Setting Expression on a column makes its cells computed from the columns named
                ' in the expression, and also sets ReadOnly to True. Assigning such a cell through
                ' row(AColumn) then throws.
                Return dcA
            End Get
        End Property

        Public ReadOnly Property B6aColumn() As DataColumn
            Get
                ' After row.BeginEdit, row(B6aColumn) returns the pending value, while
                ' row(B6aColumn, DataRowVersion.Current) still returns the value before the edit.
                ' EndEdit commits the pending value and CancelEdit drops it.
                Return dcB6a
            End Get
        End Property

        Public ReadOnly Property B6bColumn() As DataColumn
            Get
                ' A ColumnChanging handler can replace e.ProposedValue for this column. The value
                ' actually stored may therefore differ from the one a caller assigned, and reading
                ' it back shows the handler's result.
                Return dcB6b
            End Get
        End Property

        Public ReadOnly Property B8CanoniColumn() As DataColumn
            Get
                ' Setting Unique to True on the returned column adds a UniqueConstraint to the
                ' table. The change fails with an exception if rows already share a value in this
                ' column.
                Return dcB8Canoni
            End Get
        End Property

        Public ReadOnly Property B8GodimentoColumn() As DataColumn
            Get
                ' A DataRelation built on this column requires the column at the other end to have
                ' the same DataType; otherwise creating the relation throws.
                Return dcB8Godimento
            End Get
        End Property

        Public ReadOnly Property B9Column() As DataColumn
            Get
                ' ExtendedProperties on this column is one collection attached to the column
                ' object. Every holder of the reference sees entries added there, and none of them
                ' are stored in row values.
                Return dcB9
            End Get
        End Property

        Public ReadOnly Property B10Column() As DataColumn
            Get
                ' A DataView.Sort on this column's ColumnName places DBNull cells before every
                ' value in ascending order and after them in descending order.
                Return dcB10
            End Get
        End Property

        Public ReadOnly Property B11aColumn() As DataColumn
            Get
                ' MaxLength limits only String columns. Assigning a longer string throws
                ' ArgumentException, and the cell is left as it was.
                Return dcB11a
            End Get
        End Property

        Public ReadOnly Property B11bColumn() As DataColumn
            Get
                ' When many rows are loaded, BeginLoadData suspends notifications, index upkeep
                ' and constraint checks for every column including this one. EndLoadData turns
                ' them back on and throws if any constraint is then broken.
                Return dcB11b
            End Get
        End Property

        Public ReadOnly Property DiffColumn() As DataColumn
            Get
                ' Rows.Add with an object array fills cells by position. The value meant for this
                ' column must sit at index DiffColumn.Ordinal in the array; for example, ordinal 5
                ' means the sixth element.
                Return dcDiff
            End Get
        End Property

        Public ReadOnly Property DiffArroNegColumn() As DataColumn
            Get
                ' A row that has been Deleted but not yet accepted keeps only its Original
                ' version. row(DiffArroNegColumn) then throws DeletedRowInaccessibleException,
                ' while row(DiffArroNegColumn, DataRowVersion.Original) still returns the old
                ' value.
                Return dcDiffArroNeg
            End Get
        End Property

        Public ReadOnly Property B141Column() As DataColumn
            Get
                ' Columns.Contains(B141Column.ColumnName) matches by name.
                ' Columns.IndexOf(B141Column) matches by reference and returns -1 for a column
                ' object the collection does not hold, even if a column of the same name exists.
                Return dcB141
            End Get
        End Property

        Public ReadOnly Property C151Column() As DataColumn
            Get
                ' The DataType of the returned column cannot be changed once any row holds data in
                ' it; the assignment throws ArgumentException.
                Return dcC151
            End Get
        End Property

        Public ReadOnly Property C152Column() As DataColumn
            Get
                ' ColumnName must stay unique in the table's Columns collection. Renaming this
                ' column to a name already used by another column of the table throws
                ' DuplicateNameException.
                Return dcC152
            End Get
        End Property

        Public ReadOnly Property C153Column() As DataColumn
            Get
                ' After this column's ColumnName is changed, Columns("old name") returns Nothing
                ' and only the new name finds it. The object returned here is unaffected by the
                ' rename.
                Return dcC153
            End Get
        End Property

        Public ReadOnly Property C154Column() As DataColumn
            Get
                ' DataRowView has indexers by name and by ordinal, but none by DataColumn. Code
                ' working on a DataView reaches this column through C154Column.ColumnName or
                ' C154Column.Ordinal.
                Return dcC154
            End Get
        End Property

        Public ReadOnly Property C155Column() As DataColumn
            Get
                ' Assigning through this column on an Unchanged row moves the row to Modified.
                ' GetChanges(DataRowState.Modified) and a data adapter's Update then pick that row
                ' up.
                Return dcC155
            End Get
        End Property

        Public ReadOnly Property C15Column() As DataColumn
            Get
                Return dcC15
            End Get
        End Property

        ''' <summary>
        ''' Cells come back boxed, so comparing them with Object.Equals needs matching types. A
        ''' Decimal 1 and a Double 1.0 are not Equals, so convert both sides to the column's
        ''' DataType before comparing.
        ''' </summary>
        Public ReadOnly Property C16a1Column() As DataColumn
            Get
                Return dcC16a1
            End Get
        End Property

        Public ReadOnly Property C16a2Column() As DataColumn
            Get
                Return dcC16a2
            End Get
        End Property

        Public ReadOnly Property C16a3Column() As DataColumn
            Get
                ' How filters and sorts compare this column depends on its DataType. On a String
                ' column "10" sorts before "5", so "name > '5'" skips "10", whereas a numeric
                ' column compares 10 > 5 as expected.
                Return dcC16a3
            End Get
        End Property

        Public ReadOnly Property C16a4Column() As DataColumn
            Get
                Return dcC16a4
            End Get
        End Property

        Public ReadOnly Property C16a5Column() As DataColumn
            Get
                ' Aggregates skip empty cells. Avg over cells 10, DBNull and 20 gives 15, not 10,
                ' because the divisor counts only the two filled cells.
                Return dcC16a5
            End Get
        End Property

        Public ReadOnly Property C16aColumn() As DataColumn
            Get
                Return dcC16a
            End Get
        End Property

        Public ReadOnly Property C16bColumn() As DataColumn
            Get
                ' In a column Expression, arithmetic with a DBNull operand yields DBNull. An
                ' expression that reads this column needs IsNull(name, 0) if an empty cell should
                ' count as zero.
                Return dcC16b
            End Get
        End Property

        Public ReadOnly Property C16cColumn() As DataColumn
            Get
                Return dcC16c
            End Get
        End Property

        Public ReadOnly Property C16d1Column() As DataColumn
            Get
                ' Numeric literals in a filter or expression on this column use a period as
                ' decimal separator whatever the table's Locale, so 2.5 is written "2.5", never
                ' "2,5".
                Return dcC16d1
            End Get
        End Property

        Public ReadOnly Property C16d2Column() As DataColumn
            Get
                Return dcC16d2
            End Get
        End Property

        Public ReadOnly Property C16d3Column() As DataColumn
            Get
                ' In a filter, a string literal compared with this column goes in single quotes,
                ' and any apostrophe inside the literal must be doubled, so O'Neil is written
                ' 'O''Neil'.
                Return dcC16d3
            End Get
        End Property

        Public ReadOnly Property C16d4Column() As DataColumn
            Get
                Return dcC16d4
            End Get
        End Property

        Public ReadOnly Property C16d5Column() As DataColumn
            Get
                ' A DataView whose RowFilter names this column re-evaluates rows as their cells
                ' change, so rows enter and leave the view as soon as a value is assigned.
                Return dcC16d5
            End Get
        End Property

        Public ReadOnly Property C16dColumn() As DataColumn
            Get
                Return dcC16d
            End Get
        End Property

        ''' <summary>
        ''' C16Column and the C16a, C16b, C16c and C16d accessors each return their own field. These
        ''' getters compute nothing from one another, so any arithmetic link among their values lies
        ''' in the code that writes the cells or in a column Expression, if one is set.
        ''' </summary>
        Public ReadOnly Property C16Column() As DataColumn
            Get
                Return dcC16
            End Get
        End Property

        Public ReadOnly Property C171Column() As DataColumn
            Get
                Return dcC171
            End Get
        End Property

        Public ReadOnly Property C172Column() As DataColumn
            Get
                ' SetOrdinal on the returned column moves it within Columns. That shifts ItemArray
                ' positions and the Ordinal of the columns in between for every row of the table.
                Return dcC172
            End Get
        End Property

        Public ReadOnly Property C173Column() As DataColumn
            Get
                Return dcC173
            End Get
        End Property

        Public ReadOnly Property C174Column() As DataColumn
            Get
                ' Columns.Remove throws ArgumentException for a column that a constraint, a
                ' relation or another column's Expression still uses. Those links must be removed
                ' first.
                Return dcC174
            End Get
        End Property

        Public ReadOnly Property C175Column() As DataColumn
            Get
                Return dcC175
            End Get
        End Property

        Public ReadOnly Property C17Column() As DataColumn
            Get
                ' ToString on this column returns its Expression when one is set and otherwise its
                ' ColumnName, so string concatenation with the column object does not reliably
                ' give the name.
                Return dcC17
            End Get
        End Property

        Public ReadOnly Property C17BisColumn() As DataColumn
            Get
                Return dcC17Bis
            End Get
        End Property

        ''' <summary>
        ''' DataColumn does not override equality, so the object returned here works as a Dictionary
        ''' key by reference. A column with the same name from another table is a different key.
        ''' </summary>
        Public ReadOnly Property C17BisUtiliColumn() As DataColumn
            Get
                Return dcC17BisUtili
            End Get
        End Property

        Public ReadOnly Property C17BisPerditeColumn() As DataColumn
            Get
                ' C17BisPerditeColumn.Table Is Me tells whether the returned column still belongs
                ' to this table before it is used to index rows.
                Return dcC17BisPerdite
            End Get
        End Property

        Public ReadOnly Property CColumn() As DataColumn
            Get
                Return dcC
            End Get
        End Property

        ''' <summary>
        ''' String comparisons in filters on this column follow the table's CaseSensitive property;
        ''' with it False, 'abc' and 'ABC' compare equal.
        ''' </summary>
        Public ReadOnly Property D18aColumn() As DataColumn
            Get
                Return dcD18a
            End Get
        End Property

        Public ReadOnly Property D18bColumn() As DataColumn
            Get
                Return dcD18b
            End Get
        End Property

        Public ReadOnly Property D18cColumn() As DataColumn
            Get
                ' A LIKE filter on this column accepts * or % as a wildcard only at the start or
                ' end of the pattern. A wildcard in the middle, as in 'a*b', makes the filter
                ' throw.
                Return dcD18c
            End Get
        End Property

        Public ReadOnly Property D18dColumn() As DataColumn
            Get
                Return dcD18d
            End Get
        End Property

        Public ReadOnly Property D18Column() As DataColumn
            Get
                ' Assigning through this column to a Deleted row throws
                ' DeletedRowInaccessibleException just as reading does; the row must be restored
                ' with RejectChanges before it can be written.
                Return dcD18
            End Get
        End Property

        Public ReadOnly Property D19aColumn() As DataColumn
            Get
                Return dcD19a
            End Get
        End Property

        Public ReadOnly Property D19bColumn() As DataColumn
            Get
                ' ImportRow copies values into this table by matching ColumnName, so a row taken
                ' from a table without a same-named column leaves this cell at its default.
                Return dcD19b
            End Get
        End Property

        Public ReadOnly Property D19cColumn() As DataColumn
            Get
                Return dcD19c
            End Get
        End Property

        Public ReadOnly Property D19dColumn() As DataColumn
            Get
                ' A data adapter reaches this column through the SourceColumn of its parameters
                ' and through table mappings, both of which are strings. The adapter goes by
                ' ColumnName and never uses this property.
                Return dcD19d
            End Get
        End Property

        Public ReadOnly Property D19Column() As DataColumn
            Get
                Return dcD19
            End Get
        End Property

        Public ReadOnly Property DColumn() As DataColumn
            Get
                Return dcD
            End Get
        End Property

        Public ReadOnly Property RisImpColumn() As DataColumn
            Get
                ' AcceptChanges copies each row's Current value for this column into Original and
                ' sets RowState to Unchanged. Afterwards, row(E201Column, DataRowVersion.Original)
                ' equals the current value.
                Return dcRisImp
            End Get
        End Property

        Public ReadOnly Property E201Column() As DataColumn
            Get
                Return dcE201
            End Get
        End Property

        Public ReadOnly Property E202Column() As DataColumn
            Get
                ' row.HasVersion(DataRowVersion.Original) returns False for an Added row. Testing
                ' it first avoids the VersionNotFoundException that reading this column's Original
                ' value would raise.
                Return dcE202
            End Get
        End Property

        Public ReadOnly Property E203Column() As DataColumn
            Get
                Return dcE203
            End Get
        End Property

        Public ReadOnly Property E204Column() As DataColumn
            Get
                ' Windows Forms and WPF bindings to this table name the column as a string data
                ' member, ColumnName, so the binding follows the name and not this property.
                Return dcE204
            End Get
        End Property

        Public ReadOnly Property E20Column() As DataColumn
            Get
                Return dcE20
            End Get
        End Property

        Public ReadOnly Property E23Column() As DataColumn
            Get
                ' A DataTableReader over this table exposes the column by ordinal and by name;
                ' GetOrdinal(E23Column.ColumnName) maps the one to the other.
                Return dcE23
            End Get
        End Property

        Public ReadOnly Property FILLER07Column() As DataColumn
            Get
                Return dcFILLER07
            End Get
        End Property

        Public ReadOnly Property E201RipDaColumn() As DataColumn
            Get
                ' E201RipDaColumn and E201Column, like the other RipDa accessors and their plain
                ' counterparts, return separate fields. A value written into one cell does not
                ' appear in the other.
                Return dcE201RipDa
            End Get
        End Property

        Public ReadOnly Property E202RipDaColumn() As DataColumn
            Get
                Return dcE202RipDa
            End Get
        End Property

        Public ReadOnly Property E203RipDaColumn() As DataColumn
            Get
                ' Assigning through this column raises ColumnChanging before the value is stored
                ' and ColumnChanged after. RowChanged follows at once outside an edit, or at
                ' EndEdit inside one.
                Return dcE203RipDa
            End Get
        End Property

        Public ReadOnly Property E204RipDaColumn() As DataColumn
            Get
                Return dcE204RipDa
            End Get
        End Property

        Public ReadOnly Property VariaRimaColumn() As DataColumn
            Get
                ' While a DataSet has EnforceConstraints set to False, unique and foreign-key
                ' rules involving this column are not checked. Setting it back to True checks them
                ' all and throws ConstraintException on the first failure.
                Return dcVariaRima
            End Get
        End Property

        Public ReadOnly Property TratFineColumn() As DataColumn
            Get
                Return dcTratFine
            End Get
        End Property

        Public ReadOnly Property AmmImmobiliColumn() As DataColumn
            Get
                ' DataTable.Clear removes rows but keeps the columns, so this property still
                ' returns a usable column afterwards.
                Return dcAmmImmobili
            End Get
        End Property

        Public ReadOnly Property TitIscriImmoColumn() As DataColumn
            Get
                Return dcTitIscriImmo
            End Get
        End Property

        Public ReadOnly Property UtiPerdTerziColumn() As DataColumn
            Get
                ' DataTable supports concurrent readers, but writes to cells of this column from
                ' more than one thread need external locking, because value storage and indexes
                ' are not synchronized.
                Return dcUtiPerdTerzi
            End Get
        End Property

        Public ReadOnly Property UtiPerdGruppoColumn() As DataColumn
            Get
                Return dcUtiPerdGruppo
            End Get
        End Property

        Public ReadOnly Property FILLER01Column() As DataColumn
            Get
                ' Compute("Count(name)", "") counts only filled cells. Three rows with one empty
                ' cell in this column give 2.
                Return dcFILLER01
            End Get
        End Property

        Public ReadOnly Property FILLER02Column() As DataColumn
            Get
                Return dcFILLER02
            End Get
        End Property

        Public ReadOnly Property FILLER03Column() As DataColumn
            Get
                ' A Boolean column is filtered with "name = true" or "name = false" in the
                ' expression syntax. Text such as 'True' in quotes compares it as a string
                ' instead.
                Return dcFILLER03
            End Get
        End Property

        Public ReadOnly Property FILLER04Column() As DataColumn
            Get
                Return dcFILLER04
            End Get
        End Property

        Public ReadOnly Property IntroContoEconColumn() As DataColumn
            Get
                ' Expressions can turn this column's value into another type with Convert(name,
                ' 'System.String') and branch with IIF(condition, a, b). Both are evaluated per
                ' row each time the cell is read.
                Return dcIntroContoEcon
            End Get
        End Property

        Public ReadOnly Property IntroValProdColumn() As DataColumn
            Get
                Return dcIntroValProd
            End Get
        End Property

        Public ReadOnly Property IntroRicVenPrestColumn() As DataColumn
            Get
                ' DateTimeMode applies only when the column's DataType is DateTime; setting it on
                ' a column of any other type throws.
                Return dcIntroRicVenPrest
            End Get
        End Property

        Public ReadOnly Property Q_A1VenPrestColumn() As DataColumn
            Get
                Return dcQ_A1VenPrest
            End Get
        End Property

        Public ReadOnly Property CommRicVenPrestColumn() As DataColumn
            Get
                ' DBNull has a single instance, so row(IntroRicVenPrestColumn) Is DBNull.Value is
                ' an exact emptiness test, with the same result as
                ' row.IsNull(IntroRicVenPrestColumn).
                Return dcCommRicVenPrest
            End Get
        End Property

        Public ReadOnly Property IntroRicVenPrestGeoColumn() As DataColumn
            Get
                Return dcIntroRicVenPrestGeo
            End Get
        End Property

        Public ReadOnly Property Q_A1AreaGeoColumn() As DataColumn
            Get
                ' LoadDataRow with LoadOption.OverwriteChanges writes both the Original and
                ' Current versions of this cell. LoadOption.Upsert changes only Current and leaves
                ' the row marked as changed.
                Return dcQ_A1AreaGeo
            End Get
        End Property

        Public ReadOnly Property CommRicVenPrestGeoColumn() As DataColumn
            Get
                Return dcCommRicVenPrestGeo
            End Get
        End Property

        Public ReadOnly Property CommValProdColumn() As DataColumn
            Get
                ' For Each over the table's Columns yields column objects, and the one named like
                ' this column is the same object returned here, provided the field was set to the
                ' column added to the collection.
                Return dcCommValProd
            End Get
        End Property

        Public ReadOnly Property A1Column() As DataColumn
            Get
                Return dcA1
            End Get
        End Property

        Public ReadOnly Property CommCostiProdColumn() As DataColumn
            Get
                Return dcCommCostiProd
            End Get
        End Property

        Public ReadOnly Property IncTabCommCostiColumn() As DataColumn
            Get
                Return dcIncTabCommCosti
            End Get
        End Property

        Public ReadOnly Property B6Column() As DataColumn
            Get
                ' B6Column and B6VarColumn, and likewise the other Var accessors and their base
                ' counterparts, return distinct fields with no shared logic. Each pair's cells
                ' must be read and written separately.
                Return dcB6
            End Get
        End Property

        Public ReadOnly Property B6VarColumn() As DataColumn
            Get
                Return dcB6Var
            End Get
        End Property

        Public ReadOnly Property B7Column() As DataColumn
            Get
                Return dcB7
            End Get
        End Property

        Public ReadOnly Property B7VarColumn() As DataColumn
            Get
                Return dcB7Var
            End Get
        End Property

        Public ReadOnly Property B8Column() As DataColumn
            Get
                Return dcB8
            End Get
        End Property

        Public ReadOnly Property B8VarColumn() As DataColumn
            Get
                Return dcB8Var
            End Get
        End Property

        Public ReadOnly Property B9aColumn() As DataColumn
            Get
                Return dcB9a
            End Get
        End Property

        Public ReadOnly Property B9aVarColumn() As DataColumn
            Get
                Return dcB9aVar
            End Get
        End Property

        Public ReadOnly Property B9bColumn() As DataColumn
            Get
                Return dcB9b
            End Get
        End Property

        ''' <summary>
        ''' VB's IsDBNull(row(B9cVarColumn)) gives the same answer as row.IsNull(B9cVarColumn) but
        ''' boxes the value first. The IsNull form reads the cell's null state directly.
        ''' </summary>
        Public ReadOnly Property B9bVarColumn() As DataColumn
            Get
                Return dcB9bVar
            End Get
        End Property

        Public ReadOnly Property B9cColumn() As DataColumn
            Get
                Return dcB9c
            End Get
        End Property

        Public ReadOnly Property B9cVarColumn() As DataColumn
            Get
                Return dcB9cVar
            End Get
        End Property

        Public ReadOnly Property B9dColumn() As DataColumn
            Get
                Return dcB9d
            End Get
        End Property

        Public ReadOnly Property B9dVarColumn() As DataColumn
            Get
                Return dcB9dVar
            End Get
        End Property

        ''' <summary>
        ''' Sum skips empty cells as well. Over cells 10, DBNull and 5 it gives 15, and it returns
        ''' DBNull only when no filled cell passes the filter.
        ''' </summary>
        Public ReadOnly Property B9eColumn() As DataColumn
            Get
                Return dcB9e
            End Get
        End Property

        Public ReadOnly Property B9eVarColumn() As DataColumn
            Get
                Return dcB9eVar
            End Get
        End Property

        Public ReadOnly Property B10aColumn() As DataColumn
            Get
                Return dcB10a
            End Get
        End Property

        Public ReadOnly Property B10aVarColumn() As DataColumn
            Get
                Return dcB10aVar
            End Get
        End Property

        Public ReadOnly Property B10bColumn() As DataColumn
            Get
                Return dcB10b
            End Get
        End Property

        ''' <summary>
        ''' Convert.ToDecimal(DBNull.Value) throws InvalidCastException, while
        ''' Convert.ToString(DBNull.Value) returns an empty string. An empty cell read as text
        ''' therefore looks like a blank value instead of failing.
        ''' </summary>
        Public ReadOnly Property B10bVarColumn() As DataColumn
            Get
                Return dcB10bVar
            End Get
        End Property

        Public ReadOnly Property B10cColumn() As DataColumn
            Get
                Return dcB10c
            End Get
        End Property

        Public ReadOnly Property B10cVarColumn() As DataColumn
            Get
                Return dcB10cVar
            End Get
        End Property

        Public ReadOnly Property B10dColumn() As DataColumn
            Get
                Return dcB10d
            End Get
        End Property

        Public ReadOnly Property B10dVarColumn() As DataColumn
            Get
                Return dcB10dVar
            End Get
        End Property

        ''' <summary>
        ''' Copy, Clone and GetChanges build new DataColumn objects. To reach this column in such a
        ''' result, look it up with Columns(B11Column.ColumnName) there, since this object belongs
        ''' to the source table.
        ''' </summary>
        Public ReadOnly Property B11Column() As DataColumn
            Get
                Return dcB11
            End Get
        End Property

        Public ReadOnly Property B11VarColumn() As DataColumn
            Get
                Return dcB11Var
            End Get
        End Property

        Public ReadOnly Property B12Column() As DataColumn
            Get
                Return dcB12
            End Get
        End Property

        Public ReadOnly Property B12VarColumn() As DataColumn
            Get
                Return dcB12Var
            End Get
        End Property

        Public ReadOnly Property B13Column() As DataColumn
            Get
                Return dcB13
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Select takes a sort string as its second argument, such as ColumnName plus "
        ''' DESC". The returned array is in that order, and an empty filter returns every row.
        ''' </summary>
        Public ReadOnly Property B13VarColumn() As DataColumn
            Get
                Return dcB13Var
            End Get
        End Property

        Public ReadOnly Property B14Column() As DataColumn
            Get
                Return dcB14
            End Get
        End Property

        Public ReadOnly Property B14VarColumn() As DataColumn
            Get
                Return dcB14Var
            End Get
        End Property

        Public ReadOnly Property BColumn() As DataColumn
            Get
                Return dcB
            End Get
        End Property

        Public ReadOnly Property BVarColumn() As DataColumn
            Get
                Return dcBVar
            End Get
        End Property

        ''' <summary>
        ''' A row filter that names a column missing from the table throws EvaluateException when
        ''' parsed. That can happen if this column's ColumnName was changed after the filter text
        ''' was built.
        ''' </summary>
        Public ReadOnly Property IntroProvOneriFinColumn() As DataColumn
            Get
                Return dcIntroProvOneriFin
            End Get
        End Property

        Public ReadOnly Property IntroProvPartecipColumn() As DataColumn
            Get
                Return dcIntroProvPartecip
            End Get
        End Property

        Public ReadOnly Property AlContrColumn() As DataColumn
            Get
                Return dcAlContr
            End Get
        End Property

        Public ReadOnly Property AlCollColumn() As DataColumn
            Get
                Return dcAlColl
            End Get
        End Property

        Public ReadOnly Property AlControllantiColumn() As DataColumn
            Get
                Return dcAlControllanti
            End Get
        End Property

        ''' <summary>
        ''' Columns.Add with a name already used by this column throws DuplicateNameException, since
        ''' names in the collection must stay unique.
        ''' </summary>
        Public ReadOnly Property AlControlloColumn() As DataColumn
            Get
                Return dcAlControllo
            End Get
        End Property

        Public ReadOnly Property AlAltriColumn() As DataColumn
            Get
                Return dcAlAltri
            End Get
        End Property

        Public ReadOnly Property AlTotColumn() As DataColumn
            Get
                Return dcAlTot
            End Get
        End Property

        Public ReadOnly Property CommProvPartecipColumn() As DataColumn
            Get
                Return dcCommProvPartecip
            End Get
        End Property

        Public ReadOnly Property IntroAltriOneriFinColumn() As DataColumn
            Get
                Return dcIntroAltriOneriFin
            End Get
        End Property

        ''' <summary>
        ''' An Expression on another column can aggregate this one across a relation, as in
        ''' Sum(Child.name). Such an expression updates as child rows change and fails if the
        ''' relation is removed.
        ''' </summary>
        Public ReadOnly Property PreObbColumn() As DataColumn
            Get
                Return dcPreObb
            End Get
        End Property

        Public ReadOnly Property DebBancheColumn() As DataColumn
            Get
                Return dcDebBanche
            End Get
        End Property

        Public ReadOnly Property AltriColumn() As DataColumn
            Get
                Return dcAltri
            End Get
        End Property

        Public ReadOnly Property TotOnFinColumn() As DataColumn
            Get
                Return dcTotOnFin
            End Get
        End Property

        Public ReadOnly Property CommAltriOneriFinColumn() As DataColumn
            Get
                Return dcCommAltriOneriFin
            End Get
        End Property

        ''' <summary>
        ''' The events raised when this column changes carry e.Row and e.Column, so one handler can
        ''' serve every column and switch on e.Column Is CommProvOneriFinColumn and the like.
        ''' </summary>
        Public ReadOnly Property CommProvOneriFinColumn() As DataColumn
            Get
                Return dcCommProvOneriFin
            End Get
        End Property

        Public ReadOnly Property IncTabCommProvColumn() As DataColumn
            Get
                Return dcIncTabCommProv
            End Get
        End Property

        Public ReadOnly Property IncTabCommOneriColumn() As DataColumn
            Get
                Return dcIncTabCommOneri
            End Get
        End Property

        Public ReadOnly Property ProvTotColumn() As DataColumn
            Get
                Return dcProvTot
            End Get
        End Property

        Public ReadOnly Property Q_C16dColumn() As DataColumn
            Get
                Return dcQ_C16d
            End Get
        End Property

        Public ReadOnly Property OneriTotColumn() As DataColumn
            Get
                Return dcOneriTot
            End Get
        End Property

        Public ReadOnly Property Q_C17Column() As DataColumn
            Get
                Return dcQ_C17
            End Get
        End Property

        Public ReadOnly Property CommRettificheFinColumn() As DataColumn
            Get
                Return dcCommRettificheFin
            End Get
        End Property

        Public ReadOnly Property IntroRicaviEccColumn() As DataColumn
            Get
                Return dcIntroRicaviEcc
            End Get
        End Property

        Public ReadOnly Property TotRicaviEccColumn() As DataColumn
            Get
                Return dcTotRicaviEcc
            End Get
        End Property

        Public ReadOnly Property CommRicaviEccColumn() As DataColumn
            Get
                Return dcCommRicaviEcc
            End Get
        End Property

        Public ReadOnly Property IntroCostiEccColumn() As DataColumn
            Get
                Return dcIntroCostiEcc
            End Get
        End Property

        Public ReadOnly Property TotCostiEccColumn() As DataColumn
            Get
                Return dcTotCostiEcc
            End Get
        End Property

        Public ReadOnly Property CommCostiEccColumn() As DataColumn
            Get
                Return dcCommCostiEcc
            End Get
        End Property

        Public ReadOnly Property IntroImposteColumn() As DataColumn
            Get
                Return dcIntroImposte
            End Get
        End Property

        Public ReadOnly Property DaImposteColumn() As DataColumn
            Get
                Return dcDaImposte
            End Get
        End Property

        Public ReadOnly Property TotDiffTempDedColumn() As DataColumn
            Get
                Return dcTotDiffTempDed
            End Get
        End Property

        ''' <summary>
        ''' TotDiffTempDedColumn and TotDiffTempDed_IRColumn, and the other pairs with and without
        ''' the _IR suffix, are backed by separate fields. A setting applied to one column object,
        ''' such as DefaultValue or ReadOnly, does not affect the other.
        ''' </summary>
        Public ReadOnly Property TotDiffTempDed_IRColumn() As DataColumn
            Get
                Return dcTotDiffTempDed_IR
            End Get
        End Property

        Public ReadOnly Property TotDiffTempImpColumn() As DataColumn
            Get
                Return dcTotDiffTempImp
            End Get
        End Property

        Public ReadOnly Property TotDiffTempImp_IRColumn() As DataColumn
            Get
                Return dcTotDiffTempImp_IR
            End Get
        End Property

        Public ReadOnly Property TotDiffTempNetteColumn() As DataColumn
            Get
                Return dcTotDiffTempNette
            End Get
        End Property

        Public ReadOnly Property TotDiffTempNette_IRColumn() As DataColumn
            Get
                Return dcTotDiffTempNette_IR
            End Get
        End Property

        Public ReadOnly Property FdImpCorrDiffAntColumn() As DataColumn
            Get
                Return dcFdImpCorrDiffAnt
            End Get
        End Property

        Public ReadOnly Property FdImpCorrDiffAnt_IRColumn() As DataColumn
            Get
                Return dcFdImpCorrDiffAnt_IR
            End Get
        End Property

        Public ReadOnly Property ImpDiffAntColumn() As DataColumn
            Get
                Return dcImpDiffAnt
            End Get
        End Property

        Public ReadOnly Property ImpDiffAnt_IRColumn() As DataColumn
            Get
                Return dcImpDiffAnt_IR
            End Get
        End Property

        ''' <summary>
        ''' If this column holds a Boolean, an empty cell is neither True nor False.
        ''' CBool(row(IncRiconciliazioneColumn)) throws on it, so code that branches on the value
        ''' must decide what an empty cell means.
        ''' </summary>
        Public ReadOnly Property IncRiconciliazioneColumn() As DataColumn
            Get
                Return dcIncRiconciliazione
            End Get
        End Property

        Public ReadOnly Property CalcRiconciliazioneColumn() As DataColumn
            Get
                Return dcCalcRiconciliazione
            End Get
        End Property

        Public ReadOnly Property RisPrimaImpIresColumn() As DataColumn
            Get
                Return dcRisPrimaImpIres
            End Get
        End Property

        Public ReadOnly Property OnFiscIresColumn() As DataColumn
            Get
                Return dcOnFiscIres
            End Get
        End Property

        Public ReadOnly Property DiffAumIresColumn() As DataColumn
            Get
                Return dcDiffAumIres
            End Get
        End Property

        Public ReadOnly Property DiffDimIresColumn() As DataColumn
            Get
                Return dcDiffDimIres
            End Get
        End Property

        Public ReadOnly Property RisImpDiffIresColumn() As DataColumn
            Get
                Return dcRisImpDiffIres
            End Get
        End Property

        Public ReadOnly Property ImpIresColumn() As DataColumn
            Get
                Return dcImpIres
            End Get
        End Property

        Public ReadOnly Property SalIrapColumn() As DataColumn
            Get
                Return dcSalIrap
            End Get
        End Property

        ''' <summary>
        ''' Whatever DataType this column has, DataColumn neither rounds nor scales what it stores.
        ''' A Decimal 0.275 assigned here is read back as 0.275, with the same scale.
        ''' </summary>
        Public ReadOnly Property AliqIrapColumn() As DataColumn
            Get
                Return dcAliqIrap
            End Get
        End Property

        Public ReadOnly Property OnFiscIrapColumn() As DataColumn
            Get
                Return dcOnFiscIrap
            End Get
        End Property

        Public ReadOnly Property DiffAumIrapColumn() As DataColumn
            Get
                Return dcDiffAumIrap
            End Get
        End Property

        Public ReadOnly Property DiffDimIrapColumn() As DataColumn
            Get
                Return dcDiffDimIrap
            End Get
        End Property

        Public ReadOnly Property SalIrapDiffColumn() As DataColumn
            Get
                Return dcSalIrapDiff
            End Get
        End Property

        Public ReadOnly Property ImpIrapColumn() As DataColumn
            Get
                Return dcImpIrap
            End Get
        End Property

        Public ReadOnly Property ImpIncrIresColumn() As DataColumn
            Get
                Return dcImpIncrIres
            End Get
        End Property

        Public ReadOnly Property ImpUtIresColumn() As DataColumn
            Get
                Return dcImpUtIres
            End Get
        End Property

        Public ReadOnly Property ImpEscluseIresColumn() As DataColumn
            Get
                Return dcImpEscluseIres
            End Get
        End Property

        Public ReadOnly Property TotImpIresColumn() As DataColumn
            Get
                Return dcTotImpIres
            End Get
        End Property

        Public ReadOnly Property ImpIncrIrapColumn() As DataColumn
            Get
                Return dcImpIncrIrap
            End Get
        End Property

        Public ReadOnly Property ImpUtIrapColumn() As DataColumn
            Get
                Return dcImpUtIrap
            End Get
        End Property

        Public ReadOnly Property ImpEscluseIrapColumn() As DataColumn
            Get
                Return dcImpEscluseIrap
            End Get
        End Property

        Public ReadOnly Property TotImpIrapColumn() As DataColumn
            Get
                Return dcTotImpIrap
            End Get
        End Property

        Public ReadOnly Property DedIncrIresColumn() As DataColumn
            Get
                Return dcDedIncrIres
            End Get
        End Property

        Public ReadOnly Property DedUtIresColumn() As DataColumn
            Get
                Return dcDedUtIres
            End Get
        End Property

        Public ReadOnly Property DedEscluseIresColumn() As DataColumn
            Get
                Return dcDedEscluseIres
            End Get
        End Property

        Public ReadOnly Property TotDedIresColumn() As DataColumn
            Get
                Return dcTotDedIres
            End Get
        End Property

        Public ReadOnly Property DedIncrIrapColumn() As DataColumn
            Get
                Return dcDedIncrIrap
            End Get
        End Property

        Public ReadOnly Property DedUtIrapColumn() As DataColumn
            Get
                Return dcDedUtIrap
            End Get
        End Property

        Public ReadOnly Property DedEscluseIrapColumn() As DataColumn
            Get
                Return dcDedEscluseIrap
            End Get
        End Property

        Public ReadOnly Property TotDedIrapColumn() As DataColumn
            Get
                Return dcTotDedIrap
            End Get
        End Property

        Public ReadOnly Property TotIresColumn() As DataColumn
            Get
                Return dcTotIres
            End Get
        End Property

        Public ReadOnly Property TotIrapColumn() As DataColumn
            Get
                Return dcTotIrap
            End Get
        End Property

        Public ReadOnly Property UtPerdEsPrecIresColumn() As DataColumn
            Get
                Return dcUtPerdEsPrecIres
            End Get
        End Property

        Public ReadOnly Property AltreVarIresColumn() As DataColumn
            Get
                Return dcAltreVarIres
            End Get
        End Property

        Public ReadOnly Property AltreDedIrapColumn() As DataColumn
            Get
                Return dcAltreDedIrap
            End Get
        End Property

        Public ReadOnly Property TotImpFiscIresColumn() As DataColumn
            Get
                Return dcTotImpFiscIres
            End Get
        End Property

        Public ReadOnly Property TotImpFiscIrapColumn() As DataColumn
            Get
                Return dcTotImpFiscIrap
            End Get
        End Property

        Public ReadOnly Property TotImpReddIresColumn() As DataColumn
            Get
                Return dcTotImpReddIres
            End Get
        End Property

        Public ReadOnly Property TotImpReddIrapColumn() As DataColumn
            Get
                Return dcTotImpReddIrap
            End Get
        End Property

        Public ReadOnly Property AliqIresCorrColumn() As DataColumn
            Get
                Return dcAliqIresCorr
            End Get
        End Property

        Public ReadOnly Property AliqDiffPermCorrColumn() As DataColumn
            Get
                Return dcAliqDiffPermCorr
            End Get
        End Property

        Public ReadOnly Property AliqDiffTempImpCorrColumn() As DataColumn
            Get
                Return dcAliqDiffTempImpCorr
            End Get
        End Property

        Public ReadOnly Property AliqDiffTempDedCorrColumn() As DataColumn
            Get
                Return dcAliqDiffTempDedCorr
            End Get
        End Property

        Public ReadOnly Property AliqUtiPerdCorrColumn() As DataColumn
            Get
                Return dcAliqUtiPerdCorr
            End Get
        End Property

        Public ReadOnly Property AliqAbbattiCorrColumn() As DataColumn
            Get
                Return dcAliqAbbattiCorr
            End Get
        End Property

        Public ReadOnly Property AliqEffIresCorrColumn() As DataColumn
            Get
                Return dcAliqEffIresCorr
            End Get
        End Property

        Public ReadOnly Property AliqIresPrecColumn() As DataColumn
            Get
                Return dcAliqIresPrec
            End Get
        End Property

        Public ReadOnly Property CalcAliqIresPrecColumn() As DataColumn
            Get
                Return dcCalcAliqIresPrec
            End Get
        End Property

        Public ReadOnly Property AliqDiffPermPrecColumn() As DataColumn
            Get
                Return dcAliqDiffPermPrec
            End Get
        End Property

        ''' <summary>
        ''' FlagAliqDiffPermPrecColumn and AliqDiffPermPrecColumn, like the other Flag and Aliq
        ''' pairs, are two separate columns. Nothing in these getters ties the value of one cell to
        ''' the other.
        ''' </summary>
        Public ReadOnly Property FlagAliqDiffPermPrecColumn() As DataColumn
            Get
                Return dcFlagAliqDiffPermPrec
            End Get
        End Property

        Public ReadOnly Property AliqDiffTempImpPrecColumn() As DataColumn
            Get
                Return dcAliqDiffTempImpPrec
            End Get
        End Property

        Public ReadOnly Property FlagAliqDiffTempImpPColumn() As DataColumn
            Get
                Return dcFlagAliqDiffTempImpP
            End Get
        End Property

        Public ReadOnly Property AliqDiffTempDedPrecColumn() As DataColumn
            Get
                Return dcAliqDiffTempDedPrec
            End Get
        End Property

        Public ReadOnly Property FlagAliqDiffTempDedPColumn() As DataColumn
            Get
                Return dcFlagAliqDiffTempDedP
            End Get
        End Property

        Public ReadOnly Property FlagAliqUtiPerdPrecColumn() As DataColumn
            Get
                Return dcFlagAliqUtiPerdPrec
            End Get
        End Property

        Public ReadOnly Property AliqUtiPerdPrecColumn() As DataColumn
            Get
                Return dcAliqUtiPerdPrec
            End Get
        End Property

        Public ReadOnly Property FlagAliqAbbattiPrecColumn() As DataColumn
            Get
                Return dcFlagAliqAbbattiPrec
            End Get
        End Property

        Public ReadOnly Property AliqAbbattiPrecColumn() As DataColumn
            Get
                Return dcAliqAbbattiPrec
            End Get
        End Property

        Public ReadOnly Property FlagAliqEffIresPrecColumn() As DataColumn
            Get
                Return dcFlagAliqEffIresPrec
            End Get
        End Property

        Public ReadOnly Property AliqEffIresPrecColumn() As DataColumn
            Get
                Return dcAliqEffIresPrec
            End Get
        End Property

        Public ReadOnly Property CommImposteColumn() As DataColumn
            Get
                Return dcCommImposte
            End Get
        End Property

        Public ReadOnly Property DaImpostePerdColumn() As DataColumn
            Get
                Return dcDaImpostePerd
            End Get
        End Property

        ''' <summary>
        ''' When a column Expression reads this column, a change to this cell updates the computed
        ''' column on the same row at once, and DataViews filtered on the computed column
        ''' re-evaluate too.
        ''' </summary>
        Public ReadOnly Property CheckAnnoPrecColumn() As DataColumn
            Get
                Return dcCheckAnnoPrec
            End Get
        End Property

        Public ReadOnly Property PFCorAmmEsColumn() As DataColumn
            Get
                Return dcPFCorAmmEs
            End Get
        End Property

        Public ReadOnly Property PFCorAmmPreColumn() As DataColumn
            Get
                Return dcPFCorAmmPre
            End Get
        End Property

        Public ReadOnly Property PFCorTotPerFiscColumn() As DataColumn
            Get
                Return dcPFCorTotPerFisc
            End Get
        End Property

        Public ReadOnly Property PFCorAmmNuovoColumn() As DataColumn
            Get
                Return dcPFCorAmmNuovo
            End Get
        End Property

        Public ReadOnly Property PFCorPerNuovoColumn() As DataColumn
            Get
                Return dcPFCorPerNuovo
            End Get
        End Property

        Public ReadOnly Property PFCorImpNuovoColumn() As DataColumn
            Get
                Return dcPFCorImpNuovo
            End Get
        End Property

        Public ReadOnly Property CommCEColumn() As DataColumn
            Get
                Return dcCommCE
            End Get
        End Property

        Public ReadOnly Property EscludiAGeoColumn() As DataColumn
            Get
                Return dcEscludiAGeo
            End Get
        End Property

        Public ReadOnly Property EscludiProvColumn() As DataColumn
            Get
                Return dcEscludiProv
            End Get
        End Property

        Public ReadOnly Property EscludiAltriProvColumn() As DataColumn
            Get
                Return dcEscludiAltriProv
            End Get
        End Property

        Public ReadOnly Property EscludiIntOnColumn() As DataColumn
            Get
                Return dcEscludiIntOn
            End Get
        End Property

        Public ReadOnly Property EscludiIntColumn() As DataColumn
            Get
                Return dcEscludiInt
            End Get
        End Property

        ''' <summary>
        ''' BloccaRicCatColumn, BloccaRicCat2Column and BloccaRicCat3Column return three distinct
        ''' fields; the numeral in the name sets no order among them in Columns.
        ''' </summary>
        Public ReadOnly Property BloccaRicCatColumn() As DataColumn
            Get
                Return dcBloccaRicCat
            End Get
        End Property

        Public ReadOnly Property BloccaRicCat2Column() As DataColumn
            Get
                Return dcBloccaRicCat2
            End Get
        End Property

        Public ReadOnly Property BloccaRicCat3Column() As DataColumn
            Get
                Return dcBloccaRicCat3
            End Get
        End Property

        Public ReadOnly Property AttTesoreria_RColumn() As DataColumn
            Get
                Return dcAttTesoreria_R
            End Get
        End Property

        Public ReadOnly Property AttTesoreria_SColumn() As DataColumn
            Get
                Return dcAttTesoreria_S
            End Get
        End Property

        Public ReadOnly Property CalcDiffDedColumn() As DataColumn
            Get
                Return dcCalcDiffDed
            End Get
        End Property

        Public ReadOnly Property CalcDiffImpColumn() As DataColumn
            Get
                Return dcCalcDiffImp
            End Get
        End Property

        Public ReadOnly Property CalcImpCorrIRAPColumn() As DataColumn
            Get
                Return dcCalcImpCorrIRAP
            End Get
        End Property

        Public ReadOnly Property IncRiepCorrDiffAntColumn() As DataColumn
            Get
                Return dcIncRiepCorrDiffAnt
            End Get
        End Property

        ''' <summary>
        ''' E20_PColumn and E20_CColumn, like every _P and _C pair that follows, point to separate
        ''' columns. Copying values between them means indexing each one explicitly on the same row.
        ''' </summary>
        Public ReadOnly Property E20_PColumn() As DataColumn
            Get
                Return dcE20_P
            End Get
        End Property

        Public ReadOnly Property E20_CColumn() As DataColumn
            Get
                Return dcE20_C
            End Get
        End Property

        Public ReadOnly Property Correnti_PColumn() As DataColumn
            Get
                Return dcCorrenti_P
            End Get
        End Property

        Public ReadOnly Property Correnti_CColumn() As DataColumn
            Get
                Return dcCorrenti_C
            End Get
        End Property

        Public ReadOnly Property IRES_PColumn() As DataColumn
            Get
                Return dcIRES_P
            End Get
        End Property

        Public ReadOnly Property IRES_CColumn() As DataColumn
            Get
                Return dcIRES_C
            End Get
        End Property

        Public ReadOnly Property IRAP_PColumn() As DataColumn
            Get
                Return dcIRAP_P
            End Get
        End Property

        Public ReadOnly Property IRAP_CColumn() As DataColumn
            Get
                Return dcIRAP_C
            End Get
        End Property

        Public ReadOnly Property ImpSost_PColumn() As DataColumn
            Get
                Return dcImpSost_P
            End Get
        End Property

        Public ReadOnly Property ImpSost_CColumn() As DataColumn
            Get
                Return dcImpSost_C
            End Get
        End Property

        Public ReadOnly Property OneriTraspCons_PColumn() As DataColumn
            Get
                Return dcOneriTraspCons_P
            End Get
        End Property

        Public ReadOnly Property OneriTraspCons_CColumn() As DataColumn
            Get
                Return dcOneriTraspCons_C
            End Get
        End Property

        Public ReadOnly Property ProvTraspCons_PColumn() As DataColumn
            Get
                Return dcProvTraspCons_P
            End Get
        End Property

        Public ReadOnly Property ProvTraspCons_CColumn() As DataColumn
            Get
                Return dcProvTraspCons_C
            End Get
        End Property

        ''' <summary>
        ''' The returned column can be passed as the key to DataView.FindRows only after the view's
        ''' Sort names it; FindRows on an unsorted view throws.
        ''' </summary>
        Public ReadOnly Property ImpEsPrec_PColumn() As DataColumn
            Get
                Return dcImpEsPrec_P
            End Get
        End Property

        Public ReadOnly Property ImpEsPrec_CColumn() As DataColumn
            Get
                Return dcImpEsPrec_C
            End Get
        End Property

        Public ReadOnly Property ImpDiffAnt_PColumn() As DataColumn
            Get
                Return dcImpDiffAnt_P
            End Get
        End Property

        Public ReadOnly Property ImpDiffAnt_CColumn() As DataColumn
            Get
                Return dcImpDiffAnt_C
            End Get
        End Property

        ''' <summary>
        ''' Adding a column takes more than a new accessor in this form. The property only
        ''' returns bridator field and by itself puts nothing into the table's Columns collection.
        ''' </summary>
        Public ReadOnly Property DiffAntIRES_PColumn() As DataColumn
            Get
                ' The getter only reads its field and has no side effects, so calling it inside a
                ' row loop costs no more than a field access and needs no local caching.
                Return dcDiffAntIRES_P
            End Get
        End Property

    End Class

End Class
