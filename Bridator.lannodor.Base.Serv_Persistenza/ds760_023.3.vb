'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class ds760_023
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_023DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column property returns a field cached on the table instead of looking the column
        ''' up by name. It therefore reflects whatever columns those fields were last bound to,
        ''' which is why Clone rebinds them. These column objects belong to this table and must not
        ''' be added to another table.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                ' No name lookup takes place here, so the getter is cheap enough to call on every
                ' pass of a loop over rows. There is no need to copy the column into a local
                ' variable first.
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' The field holds the column object itself, so renaming the column through its ColumnName
        ''' does not affect this property. Code that indexes rows with the old name string would
        ''' fail after such a rename.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' Pass the returned object to a row's indexer, as row(table.OraVarColumn), to read or
        ''' write this field by reference. A column taken from a different table, including the
        ''' source table of a clone, makes that indexer throw ArgumentException.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' Unless the column has a DefaultValue, a row from New_760_023Row holds DBNull.Value here,
        ''' not Nothing. Test row.IsNull with this column before converting the value to a typed
        ''' variable.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadre is the first of the three values that FindByKey passes to Rows.Find, and it
        ''' must be the first primary key column for that lookup to match.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                ' Changing this value on a row already in Rows re-checks key uniqueness when
                ' constraints are enforced. After the change, FindByKey finds the row only by its
                ' new value, because Rows.Find works on the key columns' current values.
                Return dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' ChiaveCustom is the second value FindByKey passes, and bridator position in the primary key
        ''' must match that order.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                ' When this key column holds strings, the table's CaseSensitive setting decides
                ' whether two values that differ only in letter case count as the same key. That
                ' rule applies both to the uniqueness check and to the match in FindByKey.
                Return dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' Writing through this column on an Unchanged row moves the row to Modified. The same
        ''' happens even if the new value equals the old one. GetChanges and any later update of the
        ''' table then pick the row up.
        ''' </summary>
        Public ReadOnly Property ForzaQuadroColumn() As System.Data.DataColumn
            Get
                Return dcForzaQuadro
            End Get
        End Property

        ''' <summary>
        ''' Each assignment through this column raises the table's ColumnChanging event before the
        ''' value is stored and ColumnChanged after it. Handlers on those events therefore see every
        ''' write made with this object.
        ''' </summary>
        Public ReadOnly Property Calc_QColumn() As System.Data.DataColumn
            Get
                Return dcCalc_Q
            End Get
        End Property

        ''' <summary>
        ''' If the column is marked ReadOnly, as columns with an Expression are, assigning through
        ''' it throws ReadOnlyException. Reading the value is not affected.
        ''' </summary>
        Public ReadOnly Property Q1Column() As System.Data.DataColumn
            Get
                Return dcQ1
            End Get
        End Property

        ''' <summary>
        ''' A value that cannot be converted to the column's DataType is refused with an
        ''' ArgumentException, and the row keeps its previous value. For example, the text "abc"
        ''' stored into a numeric column fails at the assignment, not later when the table is saved.
        ''' </summary>
        Public ReadOnly Property PlusvCafColumn() As System.Data.DataColumn
            Get
                Return dcPlusvCaf
            End Get
        End Property

        ''' <summary>
        ''' If AllowDBNull is False on this column, storing DBNull.Value through it is rejected with
        ''' NoNullAllowedException. A row whose edit is still open raises it when the edit ends.
        ''' </summary>
        Public ReadOnly Property TotPlusvColumn() As System.Data.DataColumn
            Get
                Return dcTotPlusv
            End Get
        End Property

        ''' <summary>
        ''' Between BeginEdit and EndEdit on a row, a value written through this column is only
        ''' proposed. row(column, DataRowVersion.Proposed) shows it, while CancelEdit drops it and
        ''' leaves the current value in place.
        ''' </summary>
        Public ReadOnly Property ImpSosDovColumn() As System.Data.DataColumn
            Get
                Return dcImpSosDov
            End Get
        End Property

        ''' <summary>
        ''' For a row marked Deleted, row(column, DataRowVersion.Original) still returns the last
        ''' accepted value here. The plain indexer refuses to read that row.
        ''' </summary>
        Public ReadOnly Property CredImprColumn() As System.Data.DataColumn
            Get
                Return dcCredImpr
            End Get
        End Property

        ''' <summary>
        ''' column.Ordinal gives the column's current position in Columns, and that position moves
        ''' when an earlier column is removed. For example, Ordinal 5 becomes 4 after the column at
        ''' position 2 is removed. The object returned here stays the same.
        ''' </summary>
        Public ReadOnly Property Q6Column() As System.Data.DataColumn
            Get
                Return dcQ6
            End Get
        End Property

        ''' <summary>
        ''' If this column is removed from Columns, the cached field still returns the removed
        ''' object, whose Table is then Nothing. Indexing a row of this table with it then throws
        ''' ArgumentException.
        ''' </summary>
        Public ReadOnly Property ImpSosDeb_IColumn() As System.Data.DataColumn
            Get
                Return dcImpSosDeb_I
            End Get
        End Property

        ''' <summary>
        ''' row.HasVersion(DataRowVersion.Original) tells whether an original value exists to
        ''' compare with the current value in this column. A newly added row has none, so reading
        ''' its Original version throws instead of returning a value.
        ''' </summary>
        Public ReadOnly Property EccIresColumn() As System.Data.DataColumn
            Get
                Return dcEccIres
            End Get
        End Property

        ''' <summary>
        ''' After AcceptChanges the current value in this column becomes the original one.
        ''' RejectChanges instead restores the original value from the last accept and discards the
        ''' current one.
        ''' </summary>
        Public ReadOnly Property ImpSosVersColumn() As System.Data.DataColumn
            Get
                Return dcImpSosVers
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Compute, DataView.RowFilter and Select filters take column names in expression
        ''' strings, not column objects, so build them from column.ColumnName. For example,
        ''' Compute("Sum(" &amp; name &amp; ")", "") returns DBNull.Value, not zero, when the table
        ''' has no rows.
        ''' </summary>
        Public ReadOnly Property Q9PlusvColumn() As System.Data.DataColumn
            Get
                Return dcQ9Plusv
            End Get
        End Property

        ''' <summary>
        ''' row.SetColumnError(column, text) attaches an error to this field of the row and sets
        ''' HasErrors. The table's GetErrors then returns that row in an array typed through
        ''' GetRowType.
        ''' </summary>
        Public ReadOnly Property Q9MinColumn() As System.Data.DataColumn
            Get
                Return dcQ9Min
            End Get
        End Property

        ''' <summary>
        ''' Rows.Find can only match on the key columns that FindByKey uses. A search on this column
        ''' needs Select with a filter on its ColumnName, and the resulting array can be cast to
        ''' _760_023Row() as a whole.
        ''' </summary>
        Public ReadOnly Property Q9ImponColumn() As System.Data.DataColumn
            Get
                Return dcQ9Impon
            End Get
        End Property

        ''' <summary>
        ''' A DefaultValue set on this column is copied into every row that New_760_023Row creates,
        ''' before any caller code runs. A value written before the row is added replaces it.
        ''' </summary>
        Public ReadOnly Property Q9PerdColumn() As System.Data.DataColumn
            Get
                Return dcQ9Perd
            End Get
        End Property

        ''' <summary>
        ''' If this column holds strings and MaxLength is set, a longer string is rejected with
        ''' ArgumentException instead of being cut to length.
        ''' </summary>
        Public ReadOnly Property Q9PerdPienaColumn() As System.Data.DataColumn
            Get
                Return dcQ9PerdPiena
            End Get
        End Property

        ''' <summary>
        ''' The DataType of this column cannot be changed once the table holds rows. Setting it then
        ''' throws ArgumentException, so schema changes have to happen while the table is empty.
        ''' </summary>
        Public ReadOnly Property Q9ImponNettoColumn() As System.Data.DataColumn
            Get
                Return dcQ9ImponNetto
            End Get
        End Property

        ''' <summary>
        ''' A ColumnChanging handler for this column can replace e.ProposedValue. What ends up
        ''' stored is the handler's value, not the value the caller wrote.
        ''' </summary>
        Public ReadOnly Property Q9ImpostaColumn() As System.Data.DataColumn
            Get
                Return dcQ9Imposta
            End Get
        End Property

        ''' <summary>
        ''' If an Expression is set on this column, its value is computed from other columns of the
        ''' same row. It is recomputed whenever those columns change, so nothing should be written
        ''' to it directly.
        ''' </summary>
        Public ReadOnly Property Q9NumRateColumn() As System.Data.DataColumn
            Get
                Return dcQ9NumRate
            End Get
        End Property

        ''' <summary>
        ''' DataView.Sort names columns by string, as ColumnName followed by ASC or DESC. Taking the
        ''' name from this property keeps the sort correct after a rename done before the view is
        ''' built.
        ''' </summary>
        Public ReadOnly Property Q9RataAnnColumn() As System.Data.DataColumn
            Get
                Return dcQ9RataAnn
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Merge pairs incoming rows with existing ones through the primary key, not
        ''' through this column. A matching row then takes its value here from the incoming table
        ''' unless preserveChanges is True and the row has pending changes.
        ''' </summary>
        Public ReadOnly Property Q9IIRataColumn() As System.Data.DataColumn
            Get
                Return dcQ9IIRata
            End Get
        End Property

        ''' <summary>
        ''' Bound grids and controls show the column's Caption as its heading. When no Caption is
        ''' set, it falls back to ColumnName.
        ''' </summary>
        Public ReadOnly Property Q9IIRataIntColumn() As System.Data.DataColumn
            Get
                Return dcQ9IIRataInt
            End Get
        End Property

        ''' <summary>
        ''' WriteXml writes this column as a child element named after ColumnName, unless
        ''' ColumnMapping on the column object is changed to Attribute, Hidden or SimpleContent.
        ''' </summary>
        Public ReadOnly Property Q9IIRataTotColumn() As System.Data.DataColumn
            Get
                Return dcQ9IIRataTot
            End Get
        End Property

        ''' <summary>
        ''' If Unique is set to True on this column, storing a value that another row already holds
        ''' raises ConstraintException while constraints are enforced. Such a check is separate from
        ''' the three-part key that FindByKey uses.
        ''' </summary>
        Public ReadOnly Property Q9IIIRataColumn() As System.Data.DataColumn
            Get
                Return dcQ9IIIRata
            End Get
        End Property

        Public ReadOnly Property Q9IIIRataIntColumn() As System.Data.DataColumn
            Get
                Return dcQ9IIIRataInt
            End Get
        End Property

        Public ReadOnly Property Q9IIIRataTotColumn() As System.Data.DataColumn
            Get
                Return dcQ9IIIRataTot
            End Get
        End Property

        Public ReadOnly Property Q9IVRataColumn() As System.Data.DataColumn
            Get
                Return dcQ9IVRata
            End Get
        End Property

        Public ReadOnly Property Q9IVRataIntColumn() As System.Data.DataColumn
            Get
                Return dcQ9IVRataInt
            End Get
        End Property

        Public ReadOnly Property Q9IVRataTotColumn() As System.Data.DataColumn
            Get
                Return dcQ9IVRataTot
            End Get
        End Property

        Public ReadOnly Property Q9VRataColumn() As System.Data.DataColumn
            Get
                Return dcQ9VRata
            End Get
        End Property

        Public ReadOnly Property Q9VRataIntColumn() As System.Data.DataColumn
            Get
                Return dcQ9VRataInt
            End Get
        End Property

        Public ReadOnly Property Q9VRataTotColumn() As System.Data.DataColumn
            Get
                Return dcQ9VRataTot
            End Get
        End Property

        ''' <summary>
        ''' GetChanges returns a separate table whose rows have columns of their own. Index those
        ''' rows with that table's column objects; this object would make their indexer throw.
        ''' </summary>
        Public ReadOnly Property Q10c1Column() As System.Data.DataColumn
            Get
                Return dcQ10c1
            End Get
        End Property

        ''' <summary>
        ''' ImportRow copies a row from another table into this one and matches columns by name. A
        ''' source table without a column of this name leaves the field at its default in the
        ''' imported row.
        ''' </summary>
        Public ReadOnly Property Q10c2Column() As System.Data.DataColumn
            Get
                Return dcQ10c2
            End Get
        End Property

        ''' <summary>
        ''' LoadDataRow takes its values array in Columns order, so the value meant for this column
        ''' must sit at its Ordinal. When the array's key values match an existing row, that row is
        ''' updated instead of a new one being added.
        ''' </summary>
        Public ReadOnly Property NumMod_IIIColumn() As System.Data.DataColumn
            Get
                Return dcNumMod_III
            End Get
        End Property

        ''' <summary>
        ''' row.ItemArray lists every field in Columns order. The value for this column is
        ''' ItemArray(column.Ordinal), and assigning a whole ItemArray raises the same change events
        ''' as single writes.
        ''' </summary>
        Public ReadOnly Property Q13c1Column() As System.Data.DataColumn
            Get
                Return dcQ13c1
            End Get
        End Property

        ''' <summary>
        ''' row.IsNull(column, DataRowVersion.Original) tests the accepted value. Use it instead of
        ''' the plain IsNull on a row marked Deleted, whose current version cannot be read.
        ''' </summary>
        Public ReadOnly Property Q13c2Column() As System.Data.DataColumn
            Get
                Return dcQ13c2
            End Get
        End Property

        ''' <summary>
        ''' Clone copies this column's schema, such as DataType, AllowDBNull, DefaultValue and
        ''' Expression, into the clone's matching column. Later changes to either column do not
        ''' reach the other.
        ''' </summary>
        Public ReadOnly Property Q14NumRateColumn() As System.Data.DataColumn
            Get
                Return dcQ14NumRate
            End Get
        End Property

        ''' <summary>
        ''' Reading through this column on a detached row from New_760_023Row works and returns its
        ''' default value. Such a row is still outside Rows, so nothing written to it is counted or
        ''' found until it is added.
        ''' </summary>
        Public ReadOnly Property Q14Column() As System.Data.DataColumn
            Get
                Return dcQ14
            End Get
        End Property

        Public ReadOnly Property Q14IIRataColumn() As System.Data.DataColumn
            Get
                Return dcQ14IIRata
            End Get
        End Property

        Public ReadOnly Property Q14IIRataIntColumn() As System.Data.DataColumn
            Get
                Return dcQ14IIRataInt
            End Get
        End Property

        Public ReadOnly Property Q14IIRataTotColumn() As System.Data.DataColumn
            Get
                Return dcQ14IIRataTot
            End Get
        End Property

        Public ReadOnly Property Q14IIIRataColumn() As System.Data.DataColumn
            Get
                Return dcQ14IIIRata
            End Get
        End Property

        Public ReadOnly Property Q14IIIRataIntColumn() As System.Data.DataColumn
            Get
                Return dcQ14IIIRataInt
            End Get
        End Property

        Public ReadOnly Property Q14IIIRataTotColumn() As System.Data.DataColumn
            Get
                Return dcQ14IIIRataTot
            End Get
        End Property

        Public ReadOnly Property Q14IVRataColumn() As System.Data.DataColumn
            Get
                Return dcQ14IVRata
            End Get
        End Property

        Public ReadOnly Property Q14IVRataIntColumn() As System.Data.DataColumn
            Get
                Return dcQ14IVRataInt
            End Get
        End Property

        Public ReadOnly Property Q14IVRataTotColumn() As System.Data.DataColumn
            Get
                Return dcQ14IVRataTot
            End Get
        End Property

        Public ReadOnly Property Q14VRataColumn() As System.Data.DataColumn
            Get
                Return dcQ14VRata
            End Get
        End Property

        Public ReadOnly Property Q14VRataIntColumn() As System.Data.DataColumn
            Get
                Return dcQ14VRataInt
            End Get
        End Property

        Public ReadOnly Property Q14VRataTotColumn() As System.Data.DataColumn
            Get
                Return dcQ14VRataTot
            End Get
        End Property

        Public ReadOnly Property Q15c1Column() As System.Data.DataColumn
            Get
                Return dcQ15c1
            End Get
        End Property

        Public ReadOnly Property Q15c2Column() As System.Data.DataColumn
            Get
                Return dcQ15c2
            End Get
        End Property

        Public ReadOnly Property Q15c3Column() As System.Data.DataColumn
            Get
                Return dcQ15c3
            End Get
        End Property

        Public ReadOnly Property Q15c4Column() As System.Data.DataColumn
            Get
                Return dcQ15c4
            End Get
        End Property

        Public ReadOnly Property Q15c5Column() As System.Data.DataColumn
            Get
                Return dcQ15c5
            End Get
        End Property

        Public ReadOnly Property Q15c6Column() As System.Data.DataColumn
            Get
                Return dcQ15c6
            End Get
        End Property

        Public ReadOnly Property Q15c7Column() As System.Data.DataColumn
            Get
                Return dcQ15c7
            End Get
        End Property

        Public ReadOnly Property Q16c3Column() As System.Data.DataColumn
            Get
                Return dcQ16c3
            End Get
        End Property

        Public ReadOnly Property Q16c4Column() As System.Data.DataColumn
            Get
                Return dcQ16c4
            End Get
        End Property

        Public ReadOnly Property Q16c5Column() As System.Data.DataColumn
            Get
                Return dcQ16c5
            End Get
        End Property

        Public ReadOnly Property Q16c6Column() As System.Data.DataColumn
            Get
                Return dcQ16c6
            End Get
        End Property

        Public ReadOnly Property Q16c7Column() As System.Data.DataColumn
            Get
                Return dcQ16c7
            End Get
        End Property

        Public ReadOnly Property Q17c1Column() As System.Data.DataColumn
            Get
                Return dcQ17c1
            End Get
        End Property

        Public ReadOnly Property Q17c2Column() As System.Data.DataColumn
            Get
                Return dcQ17c2
            End Get
        End Property

        Public ReadOnly Property Q17c3Column() As System.Data.DataColumn
            Get
                Return dcQ17c3
            End Get
        End Property

        Public ReadOnly Property Q17c4Column() As System.Data.DataColumn
            Get
                Return dcQ17c4
            End Get
        End Property

        Public ReadOnly Property Q17c5Column() As System.Data.DataColumn
            Get
                Return dcQ17c5
            End Get
        End Property

        Public ReadOnly Property Q17c6Column() As System.Data.DataColumn
            Get
                Return dcQ17c6
            End Get
        End Property

        Public ReadOnly Property Q17c7Column() As System.Data.DataColumn
            Get
                Return dcQ17c7
            End Get
        End Property

        Public ReadOnly Property Q18c1Column() As System.Data.DataColumn
            Get
                Return dcQ18c1
            End Get
        End Property

        Public ReadOnly Property Q18c2Column() As System.Data.DataColumn
            Get
                Return dcQ18c2
            End Get
        End Property

        Public ReadOnly Property Q18c3Column() As System.Data.DataColumn
            Get
                Return dcQ18c3
            End Get
        End Property

        Public ReadOnly Property Q18c4Column() As System.Data.DataColumn
            Get
                Return dcQ18c4
            End Get
        End Property

        Public ReadOnly Property Q18c5Column() As System.Data.DataColumn
            Get
                Return dcQ18c5
            End Get
        End Property

        Public ReadOnly Property Q18ImpSostColumn() As System.Data.DataColumn
            Get
                Return dcQ18ImpSost
            End Get
        End Property

        Public ReadOnly Property Q18ImpSostPrecColumn() As System.Data.DataColumn
            Get
                Return dcQ18ImpSostPrec
            End Get
        End Property

        Public ReadOnly Property Q18RiallIASColumn() As System.Data.DataColumn
            Get
                Return dcQ18RiallIAS
            End Get
        End Property

        Public ReadOnly Property Q18RiallIAS_PrecColumn() As System.Data.DataColumn
            Get
                Return dcQ18RiallIAS_Prec
            End Get
        End Property

        Public ReadOnly Property Q19Column() As System.Data.DataColumn
            Get
                Return dcQ19
            End Get
        End Property

        Public ReadOnly Property Q19IIRataColumn() As System.Data.DataColumn
            Get
                Return dcQ19IIRata
            End Get
        End Property

        Public ReadOnly Property Q19IIRataIntColumn() As System.Data.DataColumn
            Get
                Return dcQ19IIRataInt
            End Get
        End Property

        Public ReadOnly Property Q19IIRataTotColumn() As System.Data.DataColumn
            Get
                Return dcQ19IIRataTot
            End Get
        End Property

        Public ReadOnly Property Q19IIIRataColumn() As System.Data.DataColumn
            Get
                Return dcQ19IIIRata
            End Get
        End Property

        Public ReadOnly Property Q19IIIRataIntColumn() As System.Data.DataColumn
            Get
                Return dcQ19IIIRataInt
            End Get
        End Property

        Public ReadOnly Property Q19IIIRataTotColumn() As System.Data.DataColumn
            Get
                Return dcQ19IIIRataTot
            End Get
        End Property

        Public ReadOnly Property Q19IASColumn() As System.Data.DataColumn
            Get
                Return dcQ19IAS
            End Get
        End Property

        Public ReadOnly Property Q20ImponibileColumn() As System.Data.DataColumn
            Get
                Return dcQ20Imponibile
            End Get
        End Property

        Public ReadOnly Property Q20ImpostaColumn() As System.Data.DataColumn
            Get
                Return dcQ20Imposta
            End Get
        End Property

        Public ReadOnly Property Q21c1Column() As System.Data.DataColumn
            Get
                Return dcQ21c1
            End Get
        End Property

        Public ReadOnly Property Q21c2Column() As System.Data.DataColumn
            Get
                Return dcQ21c2
            End Get
        End Property

        Public ReadOnly Property Q21c3Column() As System.Data.DataColumn
            Get
                Return dcQ21c3
            End Get
        End Property

        Public ReadOnly Property Q21c4Column() As System.Data.DataColumn
            Get
                Return dcQ21c4
            End Get
        End Property

        Public ReadOnly Property Q21c5Column() As System.Data.DataColumn
            Get
                Return dcQ21c5
            End Get
        End Property

        Public ReadOnly Property Q22c1Column() As System.Data.DataColumn
            Get
                Return dcQ22c1
            End Get
        End Property

        Public ReadOnly Property Q22c2Column() As System.Data.DataColumn
            Get
                Return dcQ22c2
            End Get
        End Property

        Public ReadOnly Property Q22c3Column() As System.Data.DataColumn
            Get
                Return dcQ22c3
            End Get
        End Property

        Public ReadOnly Property Q22c5Column() As System.Data.DataColumn
            Get
                Return dcQ22c5
            End Get
        End Property

        Public ReadOnly Property Q23Column() As System.Data.DataColumn
            Get
                Return dcQ23
            End Get
        End Property

        Public ReadOnly Property Q24Column() As System.Data.DataColumn
            Get
                Return dcQ24
            End Get
        End Property

        Public ReadOnly Property Q24IIRataColumn() As System.Data.DataColumn
            Get
                Return dcQ24IIRata
            End Get
        End Property

        Public ReadOnly Property Q24IIRataIntColumn() As System.Data.DataColumn
            Get
                Return dcQ24IIRataInt
            End Get
        End Property

        Public ReadOnly Property Q24IIRataTotColumn() As System.Data.DataColumn
            Get
                Return dcQ24IIRataTot
            End Get
        End Property

        Public ReadOnly Property Q24IIIRataColumn() As System.Data.DataColumn
            Get
                Return dcQ24IIIRata
            End Get
        End Property

        Public ReadOnly Property Q24IIIRataIntColumn() As System.Data.DataColumn
            Get
                Return dcQ24IIIRataInt
            End Get
        End Property

        Public ReadOnly Property Q24IIIRataTotColumn() As System.Data.DataColumn
            Get
                Return dcQ24IIIRataTot
            End Get
        End Property

        Public ReadOnly Property Q25c1Column() As System.Data.DataColumn
            Get
                Return dcQ25c1
            End Get
        End Property

        Public ReadOnly Property Q25c2Column() As System.Data.DataColumn
            Get
                Return dcQ25c2
            End Get
        End Property

        Public ReadOnly Property Q25c3Column() As System.Data.DataColumn
            Get
                Return dcQ25c3
            End Get
        End Property

        Public ReadOnly Property Q25c4Column() As System.Data.DataColumn
            Get
                Return dcQ25c4
            End Get
        End Property

        Public ReadOnly Property Q25c5Column() As System.Data.DataColumn
            Get
                Return dcQ25c5
            End Get
        End Property

        Public ReadOnly Property Q25c6Column() As System.Data.DataColumn
            Get
                Return dcQ25c6
            End Get
        End Property

        Public ReadOnly Property NumMod_VIBColumn() As System.Data.DataColumn
            Get
                Return dcNumMod_VIB
            End Get
        End Property

        Public ReadOnly Property TotImpVI_IresColumn() As System.Data.DataColumn
            Get
                Return dcTotImpVI_Ires
            End Get
        End Property

        Public ReadOnly Property TotImpVI_IrapColumn() As System.Data.DataColumn
            Get
                Return dcTotImpVI_Irap
            End Get
        End Property

        Public ReadOnly Property Q28SaldoIresColumn() As System.Data.DataColumn
            Get
                Return dcQ28SaldoIres
            End Get
        End Property

        Public ReadOnly Property Q28ImpIresColumn() As System.Data.DataColumn
            Get
                Return dcQ28ImpIres
            End Get
        End Property

        Public ReadOnly Property Q28c3Column() As System.Data.DataColumn
            Get
                Return dcQ28c3
            End Get
        End Property

        Public ReadOnly Property Q28c4Column() As System.Data.DataColumn
            Get
                Return dcQ28c4
            End Get
        End Property

        Public ReadOnly Property Q28SaldoIrapColumn() As System.Data.DataColumn
            Get
                Return dcQ28SaldoIrap
            End Get
        End Property

        Public ReadOnly Property Q28AliqIrapColumn() As System.Data.DataColumn
            Get
                Return dcQ28AliqIrap
            End Get
        End Property

        Public ReadOnly Property Q28ImpIrapColumn() As System.Data.DataColumn
            Get
                Return dcQ28ImpIrap
            End Get
        End Property

        Public ReadOnly Property Q28AliqMaggIrapColumn() As System.Data.DataColumn
            Get
                Return dcQ28AliqMaggIrap
            End Get
        End Property

        Public ReadOnly Property Q28ImpMaggIrapColumn() As System.Data.DataColumn
            Get
                Return dcQ28ImpMaggIrap
            End Get
        End Property

        Public ReadOnly Property Q28TotColumn() As System.Data.DataColumn
            Get
                Return dcQ28Tot
            End Get
        End Property

        Public ReadOnly Property Q33c1Column() As System.Data.DataColumn
            Get
                Return dcQ33c1
            End Get
        End Property

        Public ReadOnly Property Q33c2Column() As System.Data.DataColumn
            Get
                Return dcQ33c2
            End Get
        End Property

        Public ReadOnly Property Q34c1Column() As System.Data.DataColumn
            Get
                Return dcQ34c1
            End Get
        End Property

        Public ReadOnly Property Q34c2Column() As System.Data.DataColumn
            Get
                Return dcQ34c2
            End Get
        End Property

        Public ReadOnly Property Q35Column() As System.Data.DataColumn
            Get
                Return dcQ35
            End Get
        End Property

        Public ReadOnly Property NumMod_Q36Column() As System.Data.DataColumn
            Get
                Return dcNumMod_Q36
            End Get
        End Property

        Public ReadOnly Property ConfColumn() As System.Data.DataColumn
            Get
                Return dcConf
            End Get
        End Property

        Public ReadOnly Property Q37c1Column() As System.Data.DataColumn
            Get
                Return dcQ37c1
            End Get
        End Property

        Public ReadOnly Property Q37c2Column() As System.Data.DataColumn
            Get
                Return dcQ37c2
            End Get
        End Property

        Public ReadOnly Property NumMod_Q38Column() As System.Data.DataColumn
            Get
                Return dcNumMod_Q38
            End Get
        End Property

        Public ReadOnly Property Q38TotColumn() As System.Data.DataColumn
            Get
                Return dcQ38Tot
            End Get
        End Property

        Public ReadOnly Property NumMod_AltEColumn() As System.Data.DataColumn
            Get
                Return dcNumMod_AltE
            End Get
        End Property

        Public ReadOnly Property Q42c1Column() As System.Data.DataColumn
            Get
                Return dcQ42c1
            End Get
        End Property

        Public ReadOnly Property Q42c2Column() As System.Data.DataColumn
            Get
                Return dcQ42c2
            End Get
        End Property

        Public ReadOnly Property Q48EccPrecManColumn() As System.Data.DataColumn
            Get
                Return dcQ48EccPrecMan
            End Get
        End Property

        Public ReadOnly Property Q48RV66Column() As System.Data.DataColumn
            Get
                Return dcQ48RV66
            End Get
        End Property

        Public ReadOnly Property Q48EccPrecColumn() As System.Data.DataColumn
            Get
                Return dcQ48EccPrec
            End Get
        End Property

        Public ReadOnly Property Q48EccF24Column() As System.Data.DataColumn
            Get
                Return dcQ48EccF24
            End Get
        End Property

        Public ReadOnly Property Q48IAccdovutoColumn() As System.Data.DataColumn
            Get
                Return dcQ48IAccdovuto
            End Get
        End Property

        Public ReadOnly Property Q48IAccverColumn() As System.Data.DataColumn
            Get
                Return dcQ48IAccver
            End Get
        End Property

        Public ReadOnly Property Q48IIAccdovutoColumn() As System.Data.DataColumn
            Get
                Return dcQ48IIAccdovuto
            End Get
        End Property

        Public ReadOnly Property Q48IIAccverColumn() As System.Data.DataColumn
            Get
                Return dcQ48IIAccver
            End Get
        End Property

        Public ReadOnly Property Q48AccColumn() As System.Data.DataColumn
            Get
                Return dcQ48Acc
            End Get
        End Property

        Public ReadOnly Property Q48ImpCreColumn() As System.Data.DataColumn
            Get
                Return dcQ48ImpCre
            End Get
        End Property

        Public ReadOnly Property Q49ReddColumn() As System.Data.DataColumn
            Get
                Return dcQ49Redd
            End Get
        End Property

        Public ReadOnly Property Q49ImpostaColumn() As System.Data.DataColumn
            Get
                Return dcQ49Imposta
            End Get
        End Property

        Public ReadOnly Property Q49EccPrecManColumn() As System.Data.DataColumn
            Get
                Return dcQ49EccPrecMan
            End Get
        End Property

        Public ReadOnly Property Q49RV66Column() As System.Data.DataColumn
            Get
                Return dcQ49RV66
            End Get
        End Property

        Public ReadOnly Property Q49EccPrecColumn() As System.Data.DataColumn
            Get
                Return dcQ49EccPrec
            End Get
        End Property

        Public ReadOnly Property Q49EccF24Column() As System.Data.DataColumn
            Get
                Return dcQ49EccF24
            End Get
        End Property

        Public ReadOnly Property Q49IAccdovutoColumn() As System.Data.DataColumn
            Get
                Return dcQ49IAccdovuto
            End Get
        End Property

        Public ReadOnly Property Q49IAccverColumn() As System.Data.DataColumn
            Get
                Return dcQ49IAccver
            End Get
        End Property

        Public ReadOnly Property Q49IIAccdovutoColumn() As System.Data.DataColumn
            Get
                Return dcQ49IIAccdovuto
            End Get
        End Property

        Public ReadOnly Property Q49IIAccverColumn() As System.Data.DataColumn
            Get
                Return dcQ49IIAccver
            End Get
        End Property

        Public ReadOnly Property Q49AccontoColumn() As System.Data.DataColumn
            Get
                Return dcQ49Acconto
            End Get
        End Property

        Public ReadOnly Property Q49ImpDebColumn() As System.Data.DataColumn
            Get
                Return dcQ49ImpDeb
            End Get
        End Property

        Public ReadOnly Property Q49ImpCreColumn() As System.Data.DataColumn
            Get
                Return dcQ49ImpCre
            End Get
        End Property

        Public ReadOnly Property Q50c1Column() As System.Data.DataColumn
            Get
                Return dcQ50c1
            End Get
        End Property

        Public ReadOnly Property Q50c2Column() As System.Data.DataColumn
            Get
                Return dcQ50c2
            End Get
        End Property

        Public ReadOnly Property Q50c3Column() As System.Data.DataColumn
            Get
                Return dcQ50c3
            End Get
        End Property

        Public ReadOnly Property Q51c2Column() As System.Data.DataColumn
            Get
                Return dcQ51c2
            End Get
        End Property

        Public ReadOnly Property Q51c3Column() As System.Data.DataColumn
            Get
                Return dcQ51c3
            End Get
        End Property

        Public ReadOnly Property Q52c3Column() As System.Data.DataColumn
            Get
                Return dcQ52c3
            End Get
        End Property

        Public ReadOnly Property Q52c4Column() As System.Data.DataColumn
            Get
                Return dcQ52c4
            End Get
        End Property

        Public ReadOnly Property Q52IIRataColumn() As System.Data.DataColumn
            Get
                Return dcQ52IIRata
            End Get
        End Property

        Public ReadOnly Property Q52IIRataIntColumn() As System.Data.DataColumn
            Get
                Return dcQ52IIRataInt
            End Get
        End Property

        Public ReadOnly Property Q52IIRataTotColumn() As System.Data.DataColumn
            Get
                Return dcQ52IIRataTot
            End Get
        End Property

        Public ReadOnly Property Q52IIIRataColumn() As System.Data.DataColumn
            Get
                Return dcQ52IIIRata
            End Get
        End Property

        Public ReadOnly Property Q52IIIRataIntColumn() As System.Data.DataColumn
            Get
                Return dcQ52IIIRataInt
            End Get
        End Property

        Public ReadOnly Property Q52IIIRataTotColumn() As System.Data.DataColumn
            Get
                Return dcQ52IIIRataTot
            End Get
        End Property

        Public ReadOnly Property Q53c1Column() As System.Data.DataColumn
            Get
                Return dcQ53c1
            End Get
        End Property

        Public ReadOnly Property Q53c2Column() As System.Data.DataColumn
            Get
                Return dcQ53c2
            End Get
        End Property

        Public ReadOnly Property Q53NoCompColumn() As System.Data.DataColumn
            Get
                Return dcQ53NoComp
            End Get
        End Property

        Public ReadOnly Property Q53c3Column() As System.Data.DataColumn
            Get
                Return dcQ53c3
            End Get
        End Property

        Public ReadOnly Property NumMod_Q58Column() As System.Data.DataColumn
            Get
                Return dcNumMod_Q58
            End Get
        End Property

        Public ReadOnly Property Q58_ImpostaColumn() As System.Data.DataColumn
            Get
                Return dcQ58_Imposta
            End Get
        End Property

        Public ReadOnly Property Q58_RataIColumn() As System.Data.DataColumn
            Get
                Return dcQ58_RataI
            End Get
        End Property

        Public ReadOnly Property Q58_RataIIColumn() As System.Data.DataColumn
            Get
                Return dcQ58_RataII
            End Get
        End Property

        Public ReadOnly Property Q58_RataIIIColumn() As System.Data.DataColumn
            Get
                Return dcQ58_RataIII
            End Get
        End Property

        Public ReadOnly Property Q58_RataI_2Column() As System.Data.DataColumn
            Get
                Return dcQ58_RataI_2
            End Get
        End Property

        Public ReadOnly Property Q58_RataII_2Column() As System.Data.DataColumn
            Get
                Return dcQ58_RataII_2
            End Get
        End Property

        Public ReadOnly Property Q58_RataIII_2Column() As System.Data.DataColumn
            Get
                Return dcQ58_RataIII_2
            End Get
        End Property

        Public ReadOnly Property NumMod_Q60Column() As System.Data.DataColumn
            Get
                Return dcNumMod_Q60
            End Get
        End Property

        Public ReadOnly Property Q60_ImpostaColumn() As System.Data.DataColumn
            Get
                Return dcQ60_Imposta
            End Get
        End Property

        Public ReadOnly Property Q60_RataIColumn() As System.Data.DataColumn
            Get
                Return dcQ60_RataI
            End Get
        End Property

        Public ReadOnly Property Q60_RataIIColumn() As System.Data.DataColumn
            Get
                Return dcQ60_RataII
            End Get
        End Property

        Public ReadOnly Property Q60_RataIIIColumn() As System.Data.DataColumn
            Get
                Return dcQ60_RataIII
            End Get
        End Property

        Public ReadOnly Property Q60_RataI_2Column() As System.Data.DataColumn
            Get
                Return dcQ60_RataI_2
            End Get
        End Property

        Public ReadOnly Property Q60_RataII_2Column() As System.Data.DataColumn
            Get
                Return dcQ60_RataII_2
            End Get
        End Property

        Public ReadOnly Property Q60_RataIII_2Column() As System.Data.DataColumn
            Get
                Return dcQ60_RataIII_2
            End Get
        End Property

        Public ReadOnly Property NumMod_XIXColumn() As System.Data.DataColumn
            Get
                Return dcNumMod_XIX
            End Get
        End Property

        Public ReadOnly Property Q69ImpCod1Column() As System.Data.DataColumn
            Get
                Return dcQ69ImpCod1
            End Get
        End Property

        Public ReadOnly Property ProventiNoleggioColumn() As System.Data.DataColumn
            Get
                Return dcProventiNoleggio
            End Get
        End Property

        Public ReadOnly Property ImpostaNoleggioColumn() As System.Data.DataColumn
            Get
                Return dcImpostaNoleggio
            End Get
        End Property

        Public ReadOnly Property Q86ImponibileColumn() As System.Data.DataColumn
            Get
                Return dcQ86Imponibile
            End Get
        End Property

        Public ReadOnly Property Q86ImpostaColumn() As System.Data.DataColumn
            Get
                Return dcQ86Imposta
            End Get
        End Property

        Public ReadOnly Property Q87ImponibileColumn() As System.Data.DataColumn
            Get
                Return dcQ87Imponibile
            End Get
        End Property

        Public ReadOnly Property Q87ImpostaColumn() As System.Data.DataColumn
            Get
                Return dcQ87Imposta
            End Get
        End Property

        Public ReadOnly Property Q88ImponibileColumn() As System.Data.DataColumn
            Get
                Return dcQ88Imponibile
            End Get
        End Property

        Public ReadOnly Property Q88ImpostaColumn() As System.Data.DataColumn
            Get
                Return dcQ88Imposta
            End Get
        End Property

        Public ReadOnly Property Q89ImponibileColumn() As System.Data.DataColumn
            Get
                Return dcQ89Imponibile
            End Get
        End Property

        Public ReadOnly Property Q89ImpostaColumn() As System.Data.DataColumn
            Get
                Return dcQ89Imposta
            End Get
        End Property

        Public ReadOnly Property Q90ImponibileColumn() As System.Data.DataColumn
            Get
                Return dcQ90Imponibile
            End Get
        End Property

        Public ReadOnly Property Q90ImpostaColumn() As System.Data.DataColumn
            Get
                Return dcQ90Imposta
            End Get
        End Property

        Public ReadOnly Property Q91ImponibileColumn() As System.Data.DataColumn
            Get
                Return dcQ91Imponibile
            End Get
        End Property

        Public ReadOnly Property Q91ImpostaColumn() As System.Data.DataColumn
            Get
                Return dcQ91Imposta
            End Get
        End Property

        Public ReadOnly Property Q92ImponibileColumn() As System.Data.DataColumn
            Get
                Return dcQ92Imponibile
            End Get
        End Property

        Public ReadOnly Property Q92NumRataColumn() As System.Data.DataColumn
            Get
                Return dcQ92NumRata
            End Get
        End Property

        Public ReadOnly Property Q92IRataColumn() As System.Data.DataColumn
            Get
                Return dcQ92IRata
            End Get
        End Property

        Public ReadOnly Property Q92IIRataColumn() As System.Data.DataColumn
            Get
                Return dcQ92IIRata
            End Get
        End Property

        Public ReadOnly Property Q92IIIRataColumn() As System.Data.DataColumn
            Get
                Return dcQ92IIIRata
            End Get
        End Property

        Public ReadOnly Property Q92IVRataColumn() As System.Data.DataColumn
            Get
                Return dcQ92IVRata
            End Get
        End Property

        Public ReadOnly Property Q92VRataColumn() As System.Data.DataColumn
            Get
                Return dcQ92VRata
            End Get
        End Property

        Public ReadOnly Property Q92VIRataColumn() As System.Data.DataColumn
            Get
                Return dcQ92VIRata
            End Get
        End Property

        Public ReadOnly Property Q93ImponibileColumn() As System.Data.DataColumn
            Get
                Return dcQ93Imponibile
            End Get
        End Property

        Public ReadOnly Property Q93ImpostaColumn() As System.Data.DataColumn
            Get
                Return dcQ93Imposta
            End Get
        End Property

        Public ReadOnly Property Q93NumRataColumn() As System.Data.DataColumn
            Get
                Return dcQ93NumRata
            End Get
        End Property

        Public ReadOnly Property Q93IRataColumn() As System.Data.DataColumn
            Get
                Return dcQ93IRata
            End Get
        End Property

        Public ReadOnly Property Q93IIRataColumn() As System.Data.DataColumn
            Get
                Return dcQ93IIRata
            End Get
        End Property

        Public ReadOnly Property Q93IIIRataColumn() As System.Data.DataColumn
            Get
                Return dcQ93IIIRata
            End Get
        End Property

        Public ReadOnly Property Q93IVRataColumn() As System.Data.DataColumn
            Get
                Return dcQ93IVRata
            End Get
        End Property

        Public ReadOnly Property Q93VRataColumn() As System.Data.DataColumn
            Get
                Return dcQ93VRata
            End Get
        End Property

        Public ReadOnly Property Q93VIRataColumn() As System.Data.DataColumn
            Get
                Return dcQ93VIRata
            End Get
        End Property

        Public ReadOnly Property Q94ValNorColumn() As System.Data.DataColumn
            Get
                Return dcQ94ValNor
            End Get
        End Property

        Public ReadOnly Property Q94CosFisColumn() As System.Data.DataColumn
            Get
                Return dcQ94CosFis
            End Get
        End Property

        Public ReadOnly Property Q94DifferColumn() As System.Data.DataColumn
            Get
                Return dcQ94Differ
            End Get
        End Property

        Public ReadOnly Property Q95ValNorColumn() As System.Data.DataColumn
            Get
                Return dcQ95ValNor
            End Get
        End Property

        Public ReadOnly Property Q95CosFisColumn() As System.Data.DataColumn
            Get
                Return dcQ95CosFis
            End Get
        End Property

        Public ReadOnly Property Q95DifferColumn() As System.Data.DataColumn
            Get
                Return dcQ95Differ
            End Get
        End Property

        Public ReadOnly Property Q96ImponColumn() As System.Data.DataColumn
            Get
                Return dcQ96Impon
            End Get
        End Property

        Public ReadOnly Property Q96SocNoOpColumn() As System.Data.DataColumn
            Get
                Return dcQ96SocNoOp
            End Get
        End Property

        Public ReadOnly Property Q96ImpSosColumn() As System.Data.DataColumn
            Get
                Return dcQ96ImpSos
            End Get
        End Property

        Public ReadOnly Property Q97ImponColumn() As System.Data.DataColumn
            Get
                Return dcQ97Impon
            End Get
        End Property

        Public ReadOnly Property Q97ImpSosColumn() As System.Data.DataColumn
            Get
                Return dcQ97ImpSos
            End Get
        End Property

        Public ReadOnly Property NumMod_XXVColumn() As System.Data.DataColumn
            Get
                Return dcNumMod_XXV
            End Get
        End Property

        Public ReadOnly Property Q101c1Column() As System.Data.DataColumn
            Get
                Return dcQ101c1
            End Get
        End Property

        Public ReadOnly Property Q101c2Column() As System.Data.DataColumn
            Get
                Return dcQ101c2
            End Get
        End Property

        Public ReadOnly Property Q105c1Column() As System.Data.DataColumn
            Get
                Return dcQ105c1
            End Get
        End Property

        Public ReadOnly Property Q105c2Column() As System.Data.DataColumn
            Get
                Return dcQ105c2
            End Get
        End Property

        Public ReadOnly Property Q105c3Column() As System.Data.DataColumn
            Get
                Return dcQ105c3
            End Get
        End Property

        Public ReadOnly Property Q105c4Column() As System.Data.DataColumn
            Get
                Return dcQ105c4
            End Get
        End Property

        Public ReadOnly Property Q106PatrNettoColumn() As System.Data.DataColumn
            Get
                Return dcQ106PatrNetto
            End Get
        End Property

        Public ReadOnly Property Q106ContrIRESColumn() As System.Data.DataColumn
            Get
                Return dcQ106ContrIRES
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the third and last value FindByKey passes to Rows.Find, and it completes
        ''' the key after ChiavePadre and ChiaveCustom.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                ' FindByKey passes this value last in its array, so reordering the primary key
                ' columns without changing that array would make lookups compare values against
                ' the wrong columns.
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity is not part of the key that FindByKey uses, so lookups through FindByKey
        ''' ignore it.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                ' FindByKey cannot locate a row by this column. Use Select with a filter on
                ' ColumnName instead, and expect an empty array rather than Nothing when nothing
                ' matches.
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumDic is not part of the key that FindByKey uses. Two rows may share a value here
        ''' while differing in ChiavePadre, ChiaveCustom or Sys_NumArc.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                ' A Select on this column can return more than one row. Code that takes only the
                ' first element of the result silently ignores the others.
                Return dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                ' The count covers every row in Rows, including rows marked Deleted that have not
                ' yet been accepted. It does not include detached rows made by New_760_023Row.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Because the property is Default, the table can be indexed directly, as table(0). That is
        ''' the same call as table.Item(0).
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_023Row
            Get
                ' The index is zero-based over Rows, so deleted but unaccepted rows still take a
                ' position. An index below zero or at or above Count throws
                ' IndexOutOfRangeException. Reading a field of a Deleted row through the returned
                ' object throws DeletedRowInaccessibleException.
                Return CType(Me.Rows(index), _760_023Row)
            End Get
        End Property

        ''' <summary>
        ''' The override keeps the base signature that returns DataTable, so it also runs when the
        ''' table is cloned through a plain DataTable reference. That call still rebinds the typed
        ''' column properties.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' The cast only succeeds when the base Clone produces an instance of this typed table.
            ' A plain DataTable would fail here with an InvalidCastException.
            Dim cln As _760_023DataTable = CType(MyBase.Clone, _760_023DataTable)
            ' The base Clone copies only the schema. InitVars has to run on the new table so that
            ' bridator column properties, such as FLAGColumn, refer to the clone's own columns. Without
            ' it they would be Nothing or point at columns of the source table. Rows are never
            ' copied, so the clone always starts empty.
            cln.InitVars()
            ' Callers that need the typed column properties cast the result back to
            ' _760_023DataTable. The cast succeeds because cln was created as that type.
            Return cln
        End Function


        ''' <summary>
        ''' Every call creates a separate row. Discarding it without adding it leaves the table
        ''' unchanged.
        ''' </summary>
        Public Function New_760_023Row() As _760_023Row
            ' The new row is detached: it has the table's columns and defaults but is not in Rows.
            ' Count and FindByKey do not see it until it is passed to Add_760_023Row.
            Return CType(Me.NewRow, _760_023Row)
        End Function

        ''' <summary>
        ''' After Rows.Remove the row is Detached. It can be passed to Add_760_023Row again, which
        ''' brings it back with the Added state instead of its earlier one.
        ''' </summary>
        Public Sub Remove_760_023Row(ByVal row As _760_023Row)
            ' Rows.Remove takes the row out of the collection at once, instead of marking it
            ' Deleted. Because it leaves no Deleted row behind, a later update has nothing to send
            ' for it. Use Delete on the row when the removal must reach the store. A row that is
            ' not in this table is rejected with an exception.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' After a successful add, the row's RowState is Added until AcceptChanges runs. The table
        ''' raises RowChanging and RowChanged with DataRowAction.Add around the insertion.
        ''' </summary>
        Public Sub Add_760_023Row(ByVal row As _760_023Row)
            ' The row must have been created by this table and must not already be in Rows;
            ' otherwise an exception is raised. When constraints are enforced, a row whose
            ' ChiavePadre, ChiaveCustom and Sys_NumArc repeat an existing row's key fails with a
            ' ConstraintException and is not added.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' This exposes the untyped enumerator of Rows, so For Each yields Object, and each item
        ''' has to be cast to _760_023Row. Adding or removing rows during the loop makes the
        ''' enumerator throw InvalidOperationException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' The enumerator walks Rows in collection order, and deleted rows that are not yet
            ' accepted are included. Check RowState before reading fields inside the loop.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataRowBuilder has no public constructor, so a builder only ever comes from DataTable.
        ''' Every typed row is therefore made here and never directly by callers.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable.NewRow and the loading paths create rows through this override. That is
            ' the reason the casts to _760_023Row in New_760_023Row, Item and FindByKey never fail
            ' for rows this table created. If it is removed, those casts throw.
            Return New _760_023Row(builder)
        End Function

        ''' <summary>
        ''' Because the element type comes from here, the array that Select returns can be cast to
        ''' _760_023Row() in one step instead of casting each element.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type when it builds typed row arrays, for example the result of
            ' Select or GetErrors. It must stay in step with the class that NewRowFromBuilder
            ' creates.
            Return GetType(_760_023Row)
        End Function

        ''' <summary>
        ''' All three parts are matched by value with the table's comparison rules. Passing Nothing
        ''' for one part does not act as a wildcard; it only matches a row whose stored key value
        ''' compares equal to it.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_023Row
            ' Rows.Find looks rows up through the table's primary key. The array must list the
            ' values in the same order as the key columns: ChiavePadre, then ChiaveCustom, then
            ' Sys_NumArc. If no primary key is set, Find throws MissingPrimaryKeyException. If the
            ' array length differs from the number of key columns, Find throws ArgumentException.
            ' If no row matches, the result is Nothing and the cast passes Nothing through, so
            ' callers must check for it.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_023Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_023Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The constructor is Friend, so code outside the assembly cannot create rows directly. It
        ''' has to go through New_760_023Row or the table's own loading.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor has to run first, because Me.Table is only available once the
            ' builder has attached the row to bridator table.
            MyBase.New(rb)
            ' The table is cast and cached once at construction, so the row's typed members can
            ' reach the typed column fields without repeated casting. The cast holds because rows
            ' are only built through NewRowFromBuilder of this table.
            Me.dt760_023 = CType(Me.Table, _760_023DataTable)
        End Sub


    End Class

End Class
