Partial Public Class ds760_034
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_034DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Each accessor here returns the column object kept in bridator dc-prefixed field, not a value,
        ''' and the property name is always that field name without dc plus Column. Keep the pattern
        ''' when adding a column. Read a row's value by passing the column to the DataRow indexer or
        ''' to IsNull.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                ' Use the returned column only with rows of this same table. A DataRow indexer
                ' given a column from another table throws, even if the names match, and that
                ' includes a Copy or Clone of this table.
                Return Me.dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' Reordering these accessors does not change column ordinals, which come from the order
        ''' the columns were added to the table's Columns collection.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                ' DatVarColumn, DataVerColumn and DatPreColumn have close names, but each getter
                ' returns its own field: dcDatVar, dcDataVer and dcDatPre.
                Return Me.dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' The property is ReadOnly, so callers cannot replace the column. They can still change
        ''' bridator settings, such as ColumnName, DefaultValue or ReadOnly, and every holder of this
        ''' table sees that change.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                ' The same column object comes back on every call. A reference test such as col Is
                ' table.OraVarColumn therefore holds from one call to the next, as long as the
                ' field itself is not reassigned.
                Return Me.dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' FlagEditColumn and FLAGColumn return different fields, so a row can hold a value in one
        ''' and not in the other.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                ' Reading both flags from one row takes two indexer calls, row(FlagEditColumn) and
                ' row(FLAGColumn). Neither getter derives its value from the other.
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' When a row holds no value here, the indexer returns DBNull.Value. Test
        ''' row.IsNull(ChiavePadreColumn) before converting, because converting DBNull.Value
        ''' straight to a numeric type throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As Global.System.Data.DataColumn
            Get
                ' There is no lookup and no null check. The field is returned as it stands, so
                ' calling this costs no more than reading the field directly.
                Return Me.dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' ChiaveCustomColumn and ChiavePadreColumn share a stem but return separate fields. A
        ''' value written through one leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                ' If this column is in a primary key or has Unique set, writing a value that
                ' another row already holds throws ConstraintException. Reading or writing the
                ' current version of a Deleted row through it throws
                ' DeletedRowInaccessibleException.
                Return Me.dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' To read the value a row held before its pending edits, pass this column with
        ''' DataRowVersion.Original to the indexer. A newly added row that was never accepted has no
        ''' Original version, so that call throws VersionNotFoundException.
        ''' </summary>
        Public ReadOnly Property DicOrigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDicOrig
            End Get
        End Property

        ''' <summary>
        ''' If the returned column has an Expression set, the table computes its values and
        ''' assigning row(Calc_XColumn) throws. This getter neither sets nor clears an Expression.
        ''' </summary>
        Public ReadOnly Property Calc_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_X
            End Get
        End Property

        ''' <summary>
        ''' DataVerColumn is not DatVarColumn near the top; the names are close, but the fields
        ''' differ.
        ''' </summary>
        Public ReadOnly Property DataVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDataVer
            End Get
        End Property

        ''' <summary>
        ''' The column's Ordinal is its index in Columns. If a column added before it is removed,
        ''' the Ordinal drops by one, say from 9 to 8, while this property still returns the same
        ''' object.
        ''' </summary>
        Public ReadOnly Property NumVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumVer
            End Get
        End Property

        ''' <summary>
        ''' From SalIrpegColumn to TotAccIIColumn the base columns run in a fixed order. The I_
        ''' block from I_SalIrpegColumn to I_TotAccIIColumn repeats that order name for name. Adding
        ''' a column here at the matching position in both blocks keeps the two lists aligned one to
        ''' one.
        ''' </summary>
        Public ReadOnly Property SalIrpegColumn() As Global.System.Data.DataColumn
            Get
                ' Its partner is I_SalIrpegColumn, the first accessor of the I_ block. Taking
                ' Substring(2) of "I_SalIrpeg" drops the two characters of I_ and gives "SalIrpeg"
                ' back.
                Return Me.dcSalIrpeg
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_SalIrapColumn, second in the I_ block, which matches this column's
        ''' second place in the base run.
        ''' </summary>
        Public ReadOnly Property SalIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSalIrap
            End Get
        End Property

        ''' <summary>
        ''' Ac1IrpegColumn and Ac1IrapColumn are separate from Ac2IrpegColumn and Ac2IrapColumn
        ''' further down. Each of the four has bridator own field.
        ''' </summary>
        Public ReadOnly Property Ac1IrpegColumn() As Global.System.Data.DataColumn
            Get
                ' Its partner is I_Ac1IrpegColumn. Ac2IrpegColumn near the end of the base run
                ' pairs with I_Ac2IrpegColumn instead.
                Return Me.dcAc1Irpeg
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_Ac1IrapColumn. A value written here does not touch Ac2IrapColumn.
        ''' </summary>
        Public ReadOnly Property Ac1IrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc1Irap
            End Get
        End Property

        ''' <summary>
        ''' The getter only returns dcImpSosAgr, so calling it inside a loop over Rows gives the
        ''' same column each time as reading it once before the loop.
        ''' </summary>
        Public ReadOnly Property ImpSosAgrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosAgr
            End Get
        End Property

        ''' <summary>
        ''' EccVersTSColumn and EccVersVSColumn differ by one letter and return separate fields.
        ''' Their partners are I_EccVersTSColumn and I_EccVersVSColumn.
        ''' </summary>
        Public ReadOnly Property EccVersTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEccVersTS
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_EccAgrRUColumn. DataTable.Select and DataView.RowFilter name columns by
        ''' their ColumnName text, not by this property. Renaming the property leaves such filter
        ''' strings working, while changing ColumnName breaks them.
        ''' </summary>
        Public ReadOnly Property EccAgrRUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEccAgrRU
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_ImpSosQ8Column. ImpSosQ10Column falls between Q8 and Q14 by number but
        ''' is not in this run; it sits near the end of the class beside I_ImpSosQ10Column.
        ''' </summary>
        Public ReadOnly Property ImpSosQ8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ8
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_ImpSosQ9Column, at the same position in the I_ block.
        ''' </summary>
        Public ReadOnly Property ImpSosQ9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ9
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ14Column is not Q14S_CompColumn in the _Comp run; the two return different
        ''' fields.
        ''' </summary>
        Public ReadOnly Property ImpSosQ14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ14
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_ImpSosIASColumn. row.IsNull with this column is true when the stored
        ''' value is DBNull.Value, whatever the column's DataType.
        ''' </summary>
        Public ReadOnly Property ImpSosIASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosIAS
            End Get
        End Property

        ''' <summary>
        ''' The underscore in ImpSosQ19_Ires is part of the base name and is kept in bridator partner
        ''' I_ImpSosQ19_Ires. When mapping an I_ name back, strip only the leading I_.
        ''' </summary>
        Public ReadOnly Property ImpSosQ19_IresColumn() As Global.System.Data.DataColumn
            Get
                ' For example, Substring(2) of "I_ImpSosQ19_Ires" yields "ImpSosQ19_Ires".
                ' Splitting on every underscore instead would break the name into three pieces.
                Return Me.dcImpSosQ19_Ires
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ20Column, Q20S_CompColumn and Q20E_CompColumn share the number 20 but are three
        ''' separate columns, each with its own partner.
        ''' </summary>
        Public ReadOnly Property ImpSosQ20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ20
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_ImpSosQ24Column. Once the table holds data, changing DataType on the
        ''' returned column throws ArgumentException, so a type change has to be made before rows
        ''' are loaded.
        ''' </summary>
        Public ReadOnly Property ImpSosQ24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ24
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ25c4 and ImpSosQ25c6 are two columns under one Q25 stem, not one column with two
        ''' parts.
        ''' </summary>
        Public ReadOnly Property ImpSosQ25c4Column() As Global.System.Data.DataColumn
            Get
                ' Its partner is I_ImpSosQ25c4Column, while the c6 column pairs with
                ' I_ImpSosQ25c6Column. Keep the c4 or c6 suffix when you build a partner name.
                Return Me.dcImpSosQ25c4
            End Get
        End Property

        Public ReadOnly Property ImpSosQ25c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ25c6
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Compute names columns inside its expression string, for example "Sum(" &amp;
        ''' ImpSosQ28Column.ColumnName &amp; ")". Building that string from the returned column
        ''' keeps it in step with a rename. Its partner is I_ImpSosQ28Column.
        ''' </summary>
        Public ReadOnly Property ImpSosQ28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ28
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_ImpSosQ37Column. Q37 has no Saldo or IAcc split, unlike Q48 and Q49
        ''' below.
        ''' </summary>
        Public ReadOnly Property ImpSosQ37Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ37
            End Get
        End Property

        ''' <summary>
        ''' The partner keeps the c2 suffix and is named I_ImpSosQ38c2Column.
        ''' </summary>
        Public ReadOnly Property ImpSosQ38c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ38c2
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_ImpSosQ42Column, which sits just before I_ImpSosQ48SaldoColumn in the
        ''' I_ block, the same place this column holds here.
        ''' </summary>
        Public ReadOnly Property ImpSosQ42Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ42
            End Get
        End Property

        ''' <summary>
        ''' For Q48 and Q49 the Saldo and IAcc columns sit next to each other. Ac2Q48Column and
        ''' Ac2Q49Column further down are separate columns again.
        ''' </summary>
        Public ReadOnly Property ImpSosQ48SaldoColumn() As Global.System.Data.DataColumn
            Get
                ' Its partner is I_ImpSosQ48SaldoColumn. The Saldo and IAcc pairs for Q48 and Q49
                ' keep the same side-by-side layout in the I_ block.
                Return Me.dcImpSosQ48Saldo
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_ImpSosQ48IAccColumn. Ac2Q48Column later in the run is a separate field.
        ''' </summary>
        Public ReadOnly Property ImpSosQ48IAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ48IAcc
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_ImpSosQ49SaldoColumn. If AllowDBNull is False on this column, writing
        ''' DBNull.Value through it throws NoNullAllowedException; the getter does not change that
        ''' setting.
        ''' </summary>
        Public ReadOnly Property ImpSosQ49SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ49Saldo
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_ImpSosQ49IAccColumn. Ac2Q49Column and its partner I_Ac2Q49Column are
        ''' separate again.
        ''' </summary>
        Public ReadOnly Property ImpSosQ49IAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ49IAcc
            End Get
        End Property

        ''' <summary>
        ''' Q52 and Q53 sit next to each other here and in the I_ block, as I_ImpSosQ52Column and
        ''' I_ImpSosQ53Column. After RejectChanges on a row, reading through this column gives the
        ''' value as it was before the pending edits.
        ''' </summary>
        Public ReadOnly Property ImpSosQ52Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ52
            End Get
        End Property

        Public ReadOnly Property ImpSosQ53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ53
            End Get
        End Property

        ''' <summary>
        ''' The three IRata columns Q58, Q60 and Q61 sit together. Each pairs with the I_ accessor
        ''' of the same name, such as I_ImpSosQ58IRataColumn.
        ''' </summary>
        Public ReadOnly Property ImpSosQ58IRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ58IRata
            End Get
        End Property

        Public ReadOnly Property ImpSosQ60IRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ60IRata
            End Get
        End Property

        Public ReadOnly Property ImpSosQ61IRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ61IRata
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_ImpSosQ69Cod1Column, the last I_ accessor before
        ''' I_ImpSosQ62SaldoColumn, just as this column comes before ImpSosQ62SaldoColumn.
        ''' </summary>
        Public ReadOnly Property ImpSosQ69Cod1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ69Cod1
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ62Saldo and ImpSosQ43Saldo sit apart from their IAcc companions, which are
        ''' ImpSosQ62IAccColumn and ImpSosQ43IAccColumn after ImpSosT105Column. Find them by name,
        ''' not by position next to each other. The I_ block keeps the same split.
        ''' </summary>
        Public ReadOnly Property ImpSosQ62SaldoColumn() As Global.System.Data.DataColumn
            Get
                ' Its partner is I_ImpSosQ62SaldoColumn.
                Return Me.dcImpSosQ62Saldo
            End Get
        End Property

        ''' <summary>
        ''' Q43 is a lower number than Q48 but comes after Q69 in this list, so the order of the Q
        ''' numbers does not give the column order.
        ''' </summary>
        Public ReadOnly Property ImpSosQ43SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ43Saldo
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_ImpSosNoleggioColumn. A value is checked when it is assigned: if the
        ''' column's DataType cannot hold it, the assignment throws ArgumentException and the row
        ''' keeps its old value.
        ''' </summary>
        Public ReadOnly Property ImpSosNoleggioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosNoleggio
            End Get
        End Property

        ''' <summary>
        ''' RiconosciQ92IRataColumn and AffrancaQ93IRataColumn have their partners,
        ''' I_RiconosciQ92IRataColumn and I_AffrancaQ93IRataColumn, at matching places in the I_
        ''' block.
        ''' </summary>
        Public ReadOnly Property RiconosciQ92IRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRiconosciQ92IRata
            End Get
        End Property

        Public ReadOnly Property AffrancaQ93IRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAffrancaQ93IRata
            End Get
        End Property

        ''' <summary>
        ''' The T columns run T29, T10, T105 here, not in numeric order. The I_ block repeats that
        ''' order, so a mapping by position still lines up.
        ''' </summary>
        Public ReadOnly Property ImpSosT29Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosT29
            End Get
        End Property

        Public ReadOnly Property ImpSosT10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosT10
            End Get
        End Property

        ''' <summary>
        ''' ImpSosT105Column and ImpSosT10Column return separate fields. A prefix search for
        ''' ImpSosT10 would match both names.
        ''' </summary>
        Public ReadOnly Property ImpSosT105Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosT105
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_ImpSosQ62IAccColumn, which follows I_ImpSosT105Column just as this one
        ''' follows ImpSosT105Column.
        ''' </summary>
        Public ReadOnly Property ImpSosQ62IAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ62IAcc
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_ImpSosQ43IAccColumn.
        ''' </summary>
        Public ReadOnly Property ImpSosQ43IAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ43IAcc
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_EccVersVSColumn, directly after I_ImpSosQ43IAccColumn.
        ''' </summary>
        Public ReadOnly Property EccVersVSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEccVersVS
            End Get
        End Property

        ''' <summary>
        ''' The five TassPlusv columns share a prefix but are independent columns. Nothing in these
        ''' accessors ties their values together.
        ''' </summary>
        Public ReadOnly Property TassPlusvIresColumn() As Global.System.Data.DataColumn
            Get
                ' Each of the five has a partner in the I_ block, from I_TassPlusvIresColumn to
                ' I_TassPlusvAddColumn, in the same order as here.
                Return Me.dcTassPlusvIres
            End Get
        End Property

        Public ReadOnly Property TassPlusvMaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTassPlusvMagg
            End Get
        End Property

        Public ReadOnly Property TassPlusvIntFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTassPlusvIntFin
            End Get
        End Property

        Public ReadOnly Property TassPlusvSocConcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTassPlusvSocConc
            End Get
        End Property

        ''' <summary>
        ''' TassPlusvAddColumn is not Ac2AddIresColumn. The shared Add in the names does not link
        ''' their fields.
        ''' </summary>
        Public ReadOnly Property TassPlusvAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTassPlusvAdd
            End Get
        End Property

        ''' <summary>
        ''' A prefix search for ImpSosT would also match ImpSosT29, ImpSosT10 and ImpSosT105. Use
        ''' this property to get the one column whose name ends at T.
        ''' </summary>
        Public ReadOnly Property ImpSosTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosT
            End Get
        End Property

        ''' <summary>
        ''' ImpSosM, ImpSosM4, ImpSosM5, ImpSosMSezII and ImpSosMRataI all begin with ImpSosM, so a
        ''' prefix match would catch five columns. Use the exact property.
        ''' </summary>
        Public ReadOnly Property ImpSosMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosM
            End Get
        End Property

        Public ReadOnly Property ImpSosM4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosM4
            End Get
        End Property

        Public ReadOnly Property ImpSosM5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosM5
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_ImpSosMSezIIColumn.
        ''' </summary>
        Public ReadOnly Property ImpSosMSezIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosMSezII
            End Get
        End Property

        ''' <summary>
        ''' Ac1QuadroMColumn and Ac2QuadroMColumn are different fields, as are ImpSosMColumn and the
        ''' M4, M5, MSezII and MRataI variants that follow.
        ''' </summary>
        Public ReadOnly Property Ac1QuadroMColumn() As Global.System.Data.DataColumn
            Get
                ' Its partner is I_Ac1QuadroMColumn. This accessor sits between ImpSosMSezIIColumn
                ' and ImpSosMRataIColumn, so the ImpSosM names are not contiguous in the list.
                Return Me.dcAc1QuadroM
            End Get
        End Property

        ''' <summary>
        ''' ImpSosMRataIColumn comes after Ac1QuadroMColumn rather than with the other ImpSosM
        ''' accessors. The I_ block repeats that placement.
        ''' </summary>
        Public ReadOnly Property ImpSosMRataIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosMRataI
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_TotAdeguaColumn.
        ''' </summary>
        Public ReadOnly Property TotAdeguaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotAdegua
            End Get
        End Property

        ''' <summary>
        ''' The E, F and G suffixes mark three separate columns, with partners I_IvaStudi_EColumn,
        ''' I_IvaStudi_FColumn and I_IvaStudi_GColumn. TotStudiColumn follows them.
        ''' </summary>
        Public ReadOnly Property IvaStudi_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIvaStudi_E
            End Get
        End Property

        Public ReadOnly Property IvaStudi_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIvaStudi_F
            End Get
        End Property

        Public ReadOnly Property IvaStudi_GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIvaStudi_G
            End Get
        End Property

        ''' <summary>
        ''' TotStudi, DirCamTot, TotSal, TotAccII and TotAdegua are plain columns as far as these
        ''' accessors go. Nothing here keeps a total equal to the columns named next to it.
        ''' </summary>
        Public ReadOnly Property TotStudiColumn() As Global.System.Data.DataColumn
            Get
                ' Its partner is I_TotStudiColumn.
                Return Me.dcTotStudi
            End Get
        End Property

        ''' <summary>
        ''' DirCamPrinc, DirCamUniLoc and DirCamTot run in this order in both blocks.
        ''' DirCamVersSedeColumn is outside this run and sits near the end of the class next to its
        ''' partner.
        ''' </summary>
        Public ReadOnly Property DirCamPrincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDirCamPrinc
            End Get
        End Property

        Public ReadOnly Property DirCamUniLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDirCamUniLoc
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_DirCamTotColumn, placed just before I_ImpostaRMColumn as it is here.
        ''' </summary>
        Public ReadOnly Property DirCamTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDirCamTot
            End Get
        End Property

        ''' <summary>
        ''' ImpostaRMColumn and ImpostaRM_IAccColumn are separate columns, and each has bridator own I_
        ''' partner in the I_ block.
        ''' </summary>
        Public ReadOnly Property ImpostaRMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpostaRM
            End Get
        End Property

        ''' <summary>
        ''' The partner name keeps the inner underscore as I_ImpostaRM_IAcc, so Substring(2) gives
        ''' back ImpostaRM_IAcc.
        ''' </summary>
        Public ReadOnly Property ImpostaRM_IAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpostaRM_IAcc
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_TotSalColumn. In both blocks it is followed by the Ac2 columns.
        ''' </summary>
        Public ReadOnly Property TotSalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSal
            End Get
        End Property

        ''' <summary>
        ''' Ac2IrpegColumn starts the Ac2 group, which runs to Ac2AddIresColumn. Each Ac2 column has
        ''' an I_ partner in the same order, ending at I_Ac2AddIresColumn just before
        ''' I_TotAccIIColumn.
        ''' </summary>
        Public ReadOnly Property Ac2IrpegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2Irpeg
            End Get
        End Property

        Public ReadOnly Property Ac2IrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2Irap
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_Ac2QuadroMColumn, not the partner of Ac1QuadroMColumn.
        ''' </summary>
        Public ReadOnly Property Ac2QuadroMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2QuadroM
            End Get
        End Property

        ''' <summary>
        ''' Nothing in these getters ties Ac2Q48Column to ImpSosQ48SaldoColumn or
        ''' ImpSosQ48IAccColumn; each returns a separate field.
        ''' </summary>
        Public ReadOnly Property Ac2Q48Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2Q48
            End Get
        End Property

        Public ReadOnly Property Ac2Q49Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2Q49
            End Get
        End Property

        ''' <summary>
        ''' Ac2MaggIresColumn and TassPlusvMaggColumn share Magg but return separate fields.
        ''' </summary>
        Public ReadOnly Property Ac2MaggIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2MaggIres
            End Get
        End Property

        Public ReadOnly Property Ac2AddIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAc2AddIres
            End Get
        End Property

        ''' <summary>
        ''' TotAccIIColumn ends the base run that the I_ block mirrors. The _Comp columns that
        ''' follow are mirrored by a second I_ run starting at I_Irpeg_CompColumn.
        ''' </summary>
        Public ReadOnly Property TotAccIIColumn() As Global.System.Data.DataColumn
            Get
                ' Its partner is I_TotAccIIColumn, which ends the I_ block just before
                ' DatPreColumn.
                Return Me.dcTotAccII
            End Get
        End Property

        ''' <summary>
        ''' The _Comp accessors from Irpeg_CompColumn to I_CompColumn are matched in the same order
        ''' by I_Irpeg_CompColumn through I_I_CompColumn. The one exception is T7_CompColumn, whose
        ''' partner I_T7_CompColumn sits at the end of the class.
        ''' </summary>
        Public ReadOnly Property Irpeg_CompColumn() As Global.System.Data.DataColumn
            Get
                ' Irpeg_CompColumn is not SalIrpegColumn, Ac1IrpegColumn or Ac2IrpegColumn; it
                ' returns a separate field. Its partner is I_Irpeg_CompColumn.
                Return Me.dcIrpeg_Comp
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_Irap_CompColumn, second in the second I_ run.
        ''' </summary>
        Public ReadOnly Property Irap_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIrap_Comp
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_K_CompColumn.
        ''' </summary>
        Public ReadOnly Property K_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcK_Comp
            End Get
        End Property

        ''' <summary>
        ''' I1_CompColumn and I2_CompColumn are base columns. Their partners are I_I1_CompColumn and
        ''' I_I2_CompColumn, not I_CompColumn.
        ''' </summary>
        Public ReadOnly Property I1_CompColumn() As Global.System.Data.DataColumn
            Get
                ' Substring(2) of "I_I1_Comp" gives "I1_Comp". A rule that stripped I_ over and
                ' over would leave that name alone, but it would turn "I_I_Comp" into "I_Comp" and
                ' then "Comp".
                Return Me.dcI1_Comp
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_I2_CompColumn.
        ''' </summary>
        Public ReadOnly Property I2_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI2_Comp
            End Get
        End Property

        ''' <summary>
        ''' M_CompColumn is separate from M1_, M2_, M3_ and M3S_CompColumn. Its partner is
        ''' I_M_CompColumn.
        ''' </summary>
        Public ReadOnly Property M_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM_Comp
            End Get
        End Property

        ''' <summary>
        ''' From Q2S_CompColumn the S columns run in ascending Q number, and the second I_ run
        ''' repeats this exact order.
        ''' </summary>
        Public ReadOnly Property Q2S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ2S_Comp
            End Get
        End Property

        ''' <summary>
        ''' Q3S_CompColumn and Q3E_CompColumn differ by one letter and sit far apart.
        ''' Q3BS_CompColumn is a third Q3 column.
        ''' </summary>
        Public ReadOnly Property Q3S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ3S_Comp
            End Get
        End Property

        Public ReadOnly Property Q3BS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ3BS_Comp
            End Get
        End Property

        ''' <summary>
        ''' Q4AS and Q4BS are two columns, and Q4E_CompColumn later on is a third Q4 column.
        ''' </summary>
        Public ReadOnly Property Q4AS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ4AS_Comp
            End Get
        End Property

        Public ReadOnly Property Q4BS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ4BS_Comp
            End Get
        End Property

        Public ReadOnly Property Q5S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ5S_Comp
            End Get
        End Property

        ''' <summary>
        ''' Q6AS_CompColumn stands alone. The Q6BS stem is split into three columns right after it.
        ''' </summary>
        Public ReadOnly Property Q6AS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6AS_Comp
            End Get
        End Property

        ''' <summary>
        ''' The Att_S, Cre_S and Alt_S columns under the Q6BS stem are three columns with their own
        ''' fields.
        ''' </summary>
        Public ReadOnly Property Q6BS_Att_S_CompColumn() As Global.System.Data.DataColumn
            Get
                ' The partners run in the same order: I_Q6BS_Att_S_CompColumn,
                ' I_Q6BS_Cre_S_CompColumn, I_Q6BS_Alt_S_CompColumn.
                Return Me.dcQ6BS_Att_S_Comp
            End Get
        End Property

        Public ReadOnly Property Q6BS_Cre_S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6BS_Cre_S_Comp
            End Get
        End Property

        Public ReadOnly Property Q6BS_Alt_S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ6BS_Alt_S_Comp
            End Get
        End Property

        ''' <summary>
        ''' Q9S_CompColumn is not ImpSosQ9Column; each getter returns its own field.
        ''' </summary>
        Public ReadOnly Property Q9S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ9S_Comp
            End Get
        End Property

        ''' <summary>
        ''' Q10S_CompColumn and ImpSosQ10Column share the number but are separate. ImpSosQ10Column
        ''' sits near the end of the class.
        ''' </summary>
        Public ReadOnly Property Q10S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ10S_Comp
            End Get
        End Property

        ''' <summary>
        ''' Q11AS and Q11BS are two columns, with partners I_Q11AS_CompColumn and
        ''' I_Q11BS_CompColumn.
        ''' </summary>
        Public ReadOnly Property Q11AS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11AS_Comp
            End Get
        End Property

        Public ReadOnly Property Q11BS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ11BS_Comp
            End Get
        End Property

        ''' <summary>
        ''' Q12S_CompColumn pairs with I_Q12S_CompColumn, and Q12E_CompColumn pairs with
        ''' I_Q12E_CompColumn. Do not swap the two.
        ''' </summary>
        Public ReadOnly Property Q12S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ12S_Comp
            End Get
        End Property

        Public ReadOnly Property Q13S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ13S_Comp
            End Get
        End Property

        Public ReadOnly Property Q14S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ14S_Comp
            End Get
        End Property

        ''' <summary>
        ''' Q17TerrS_Comp and Q17PartS_Comp are two separate columns under the same Q17 stem.
        ''' </summary>
        Public ReadOnly Property Q17TerrS_CompColumn() As Global.System.Data.DataColumn
            Get
                ' The partners are I_Q17TerrS_CompColumn and I_Q17PartS_CompColumn, in this order.
                Return Me.dcQ17TerrS_Comp
            End Get
        End Property

        Public ReadOnly Property Q17PartS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ17PartS_Comp
            End Get
        End Property

        ''' <summary>
        ''' Q18S_CompColumn and Q18E_CompColumn are a pair like Q12S and Q12E, with one letter
        ''' between the names.
        ''' </summary>
        Public ReadOnly Property Q18S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ18S_Comp
            End Get
        End Property

        ''' <summary>
        ''' Q20S_CompColumn is in the main run. Q20E_CompColumn is outside it, near the end of the
        ''' class.
        ''' </summary>
        Public ReadOnly Property Q20S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ20S_Comp
            End Get
        End Property

        ''' <summary>
        ''' Q23S and Q23CS here, and Q23E and Q23CE near the end, are four separate columns. The S
        ''' pair is in this run and the E pair is kept apart.
        ''' </summary>
        Public ReadOnly Property Q23S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23S_Comp
            End Get
        End Property

        ''' <summary>
        ''' The second I_ run matches this column with I_Q23CS_CompColumn and then goes straight to
        ''' I_T_CompColumn.
        ''' </summary>
        Public ReadOnly Property Q23CS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23CS_Comp
            End Get
        End Property

        ''' <summary>
        ''' The partner of T7_CompColumn is not in the second I_ run between I_Q23CS_CompColumn and
        ''' I_T_CompColumn. It is I_T7_CompColumn, the last accessor in the class.
        ''' </summary>
        Public ReadOnly Property T7_CompColumn() As Global.System.Data.DataColumn
            Get
                ' A walk that pairs this run one to one with the second I_ run goes out of step
                ' here. The entry after I_Q23CS_CompColumn is I_T_CompColumn, which partners
                ' T_CompColumn, not this one.
                Return Me.dcT7_Comp
            End Get
        End Property

        ''' <summary>
        ''' T_CompColumn pairs with I_T_CompColumn. T2S_CompColumn and T7_CompColumn are other
        ''' columns whose names also start with T.
        ''' </summary>
        Public ReadOnly Property T_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT_Comp
            End Get
        End Property

        ''' <summary>
        ''' M1, M2 and M3 pair with I_M1_CompColumn, I_M2_CompColumn and I_M3_CompColumn, in the
        ''' same order.
        ''' </summary>
        Public ReadOnly Property M1_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM1_Comp
            End Get
        End Property

        Public ReadOnly Property M2_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM2_Comp
            End Get
        End Property

        ''' <summary>
        ''' M3_CompColumn is not M3S_CompColumn near the end of the class. Their partners are
        ''' I_M3_CompColumn and I_M3S_CompColumn.
        ''' </summary>
        Public ReadOnly Property M3_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcM3_Comp
            End Get
        End Property

        ''' <summary>
        ''' The E columns Q3E, Q4E, Q12E and Q18E differ from the S columns Q3S, Q12S and Q18S by
        ''' one letter only. They are separate columns, and mixing them up reads the wrong data
        ''' without any error.
        ''' </summary>
        Public ReadOnly Property Q3E_CompColumn() As Global.System.Data.DataColumn
            Get
                ' Its partner is I_Q3E_CompColumn.
                Return Me.dcQ3E_Comp
            End Get
        End Property

        Public ReadOnly Property Q4E_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ4E_Comp
            End Get
        End Property

        Public ReadOnly Property Q12E_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ12E_Comp
            End Get
        End Property

        ''' <summary>
        ''' Q18E_CompColumn ends the E group in this run. The partners from I_Q3E to I_Q18E follow
        ''' the same order.
        ''' </summary>
        Public ReadOnly Property Q18E_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ18E_Comp
            End Get
        End Property

        ''' <summary>
        ''' Despite bridator I_ prefix, this is a base column, the last of the _Comp run. Bridator partner is
        ''' I_I_CompColumn. The I_ block begins with the next accessor, so the prefix alone does not
        ''' mark where that block starts.
        ''' </summary>
        Public ReadOnly Property I_CompColumn() As Global.System.Data.DataColumn
            Get
                ' Substring(2) of "I_I_Comp" gives "I_Comp", the name of this base column. A test
                ' such as StartsWith("I_") would put this column in the I_ group.
                Return Me.dcI_Comp
            End Get
        End Property

        ''' <summary>
        ''' The I_ block runs to I_TotAccIIColumn. Each accessor's name is the base name from
        ''' SalIrpegColumn to TotAccIIColumn with I_ in front, in the same order.
        ''' </summary>
        Public ReadOnly Property I_SalIrpegColumn() As Global.System.Data.DataColumn
            Get
                ' This pairs with SalIrpegColumn. Both columns belong to this table, so copying
                ' one into the other reads row(SalIrpegColumn) and writes row(I_SalIrpegColumn) on
                ' the same row.
                Return Me.dcI_SalIrpeg
            End Get
        End Property

        Public ReadOnly Property I_SalIrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_SalIrap
            End Get
        End Property

        ''' <summary>
        ''' This pairs with Ac1IrpegColumn, not with I_Ac2IrpegColumn further down.
        ''' </summary>
        Public ReadOnly Property I_Ac1IrpegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Ac1Irpeg
            End Get
        End Property

        Public ReadOnly Property I_Ac1IrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Ac1Irap
            End Get
        End Property

        ''' <summary>
        ''' This pairs with ImpSosAgrColumn.
        ''' </summary>
        Public ReadOnly Property I_ImpSosAgrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosAgr
            End Get
        End Property

        ''' <summary>
        ''' This pairs with EccVersTSColumn. I_EccVersVSColumn, later in this block, differs from it
        ''' by one letter.
        ''' </summary>
        Public ReadOnly Property I_EccVersTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_EccVersTS
            End Get
        End Property

        Public ReadOnly Property I_EccAgrRUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_EccAgrRU
            End Get
        End Property

        ''' <summary>
        ''' This pairs with ImpSosQ8Column. I_ImpSosQ10Column is not in this block; it sits near the
        ''' end of the class.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ8
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ9
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ14Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ14
            End Get
        End Property

        Public ReadOnly Property I_ImpSosIASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosIAS
            End Get
        End Property

        ''' <summary>
        ''' This pairs with ImpSosQ19_IresColumn. Substring(2) of its name keeps the inner
        ''' underscore.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ19_IresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ19_Ires
            End Get
        End Property

        ''' <summary>
        ''' This pairs with ImpSosQ20Column, not with I_Q20S_CompColumn or I_Q20E_CompColumn.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ20
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ24
            End Get
        End Property

        ''' <summary>
        ''' This pairs with ImpSosQ25c4Column. I_ImpSosQ25c6Column follows for the c6 column.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ25c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ25c4
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ25c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ25c6
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ28Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ28
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ37Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ37
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ38c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ38c2
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ42Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ42
            End Get
        End Property

        ''' <summary>
        ''' This pairs with ImpSosQ48SaldoColumn. As in the base run, the Saldo and IAcc partners
        ''' for Q48 and Q49 sit side by side.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ48SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ48Saldo
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ48IAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ48IAcc
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ49SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ49Saldo
            End Get
        End Property

        ''' <summary>
        ''' This pairs with ImpSosQ49IAccColumn. I_Ac2Q49Column further down is a different column.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ49IAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ49IAcc
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ52Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ52
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ53
            End Get
        End Property

        ''' <summary>
        ''' I_ImpSosQ58IRataColumn, I_ImpSosQ60IRataColumn and I_ImpSosQ61IRataColumn pair with the
        ''' base IRata columns of the same names without I_.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ58IRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ58IRata
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ60IRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ60IRata
            End Get
        End Property

        Public ReadOnly Property I_ImpSosQ61IRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ61IRata
            End Get
        End Property

        ''' <summary>
        ''' This pairs with ImpSosQ69Cod1Column.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ69Cod1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ69Cod1
            End Get
        End Property

        ''' <summary>
        ''' As in the base block, the Q62 and Q43 Saldo partners here sit apart from
        ''' I_ImpSosQ62IAccColumn and I_ImpSosQ43IAccColumn further down.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ62SaldoColumn() As Global.System.Data.DataColumn
            Get
                ' This pairs with ImpSosQ62SaldoColumn.
                Return Me.dcI_ImpSosQ62Saldo
            End Get
        End Property

        ''' <summary>
        ''' This pairs with ImpSosQ43SaldoColumn. As in the base run, Q43 comes after Q62 here.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ43SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ43Saldo
            End Get
        End Property

        ''' <summary>
        ''' This pairs with ImpSosNoleggioColumn.
        ''' </summary>
        Public ReadOnly Property I_ImpSosNoleggioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosNoleggio
            End Get
        End Property

        ''' <summary>
        ''' This pairs with RiconosciQ92IRataColumn. I_AffrancaQ93IRataColumn follows, matching the
        ''' base order.
        ''' </summary>
        Public ReadOnly Property I_RiconosciQ92IRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_RiconosciQ92IRata
            End Get
        End Property

        Public ReadOnly Property I_AffrancaQ93IRataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_AffrancaQ93IRata
            End Get
        End Property

        ''' <summary>
        ''' I_ImpSosT29Column, I_ImpSosT10Column and I_ImpSosT105Column keep the base order T29,
        ''' T10, T105.
        ''' </summary>
        Public ReadOnly Property I_ImpSosT29Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosT29
            End Get
        End Property

        Public ReadOnly Property I_ImpSosT10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosT10
            End Get
        End Property

        Public ReadOnly Property I_ImpSosT105Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosT105
            End Get
        End Property

        ''' <summary>
        ''' This pairs with ImpSosQ62IAccColumn and follows I_ImpSosT105Column, as in the base run.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ62IAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ62IAcc
            End Get
        End Property

        ''' <summary>
        ''' This pairs with ImpSosQ43IAccColumn.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ43IAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ43IAcc
            End Get
        End Property

        ''' <summary>
        ''' This pairs with EccVersVSColumn.
        ''' </summary>
        Public ReadOnly Property I_EccVersVSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_EccVersVS
            End Get
        End Property

        ''' <summary>
        ''' This starts the five I_TassPlusv partners, which end at I_TassPlusvAddColumn in the base
        ''' order.
        ''' </summary>
        Public ReadOnly Property I_TassPlusvIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_TassPlusvIres
            End Get
        End Property

        Public ReadOnly Property I_TassPlusvMaggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_TassPlusvMagg
            End Get
        End Property

        Public ReadOnly Property I_TassPlusvIntFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_TassPlusvIntFin
            End Get
        End Property

        Public ReadOnly Property I_TassPlusvSocConcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_TassPlusvSocConc
            End Get
        End Property

        Public ReadOnly Property I_TassPlusvAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_TassPlusvAdd
            End Get
        End Property

        ''' <summary>
        ''' This pairs with ImpSosTColumn. The same prefix caution applies here, since I_ImpSosT29,
        ''' I_ImpSosT10 and I_ImpSosT105 also start with I_ImpSosT.
        ''' </summary>
        Public ReadOnly Property I_ImpSosTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosT
            End Get
        End Property

        ''' <summary>
        ''' This pairs with ImpSosMColumn. The prefix I_ImpSosM also begins four other accessor
        ''' names here: those for M4, M5, MSezII and MRataI.
        ''' </summary>
        Public ReadOnly Property I_ImpSosMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosM
            End Get
        End Property

        Public ReadOnly Property I_ImpSosM4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosM4
            End Get
        End Property

        Public ReadOnly Property I_ImpSosM5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosM5
            End Get
        End Property

        Public ReadOnly Property I_ImpSosMSezIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosMSezII
            End Get
        End Property

        ''' <summary>
        ''' This pairs with Ac1QuadroMColumn. Like its partner, it sits between the MSezII and
        ''' MRataI accessors.
        ''' </summary>
        Public ReadOnly Property I_Ac1QuadroMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Ac1QuadroM
            End Get
        End Property

        Public ReadOnly Property I_ImpSosMRataIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosMRataI
            End Get
        End Property

        ''' <summary>
        ''' This pairs with TotAdeguaColumn.
        ''' </summary>
        Public ReadOnly Property I_TotAdeguaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_TotAdegua
            End Get
        End Property

        ''' <summary>
        ''' I_IvaStudi_E, F and G pair with the base IvaStudi columns that have the same suffix.
        ''' I_TotStudiColumn follows them.
        ''' </summary>
        Public ReadOnly Property I_IvaStudi_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_IvaStudi_E
            End Get
        End Property

        Public ReadOnly Property I_IvaStudi_FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_IvaStudi_F
            End Get
        End Property

        Public ReadOnly Property I_IvaStudi_GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_IvaStudi_G
            End Get
        End Property

        Public ReadOnly Property I_TotStudiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_TotStudi
            End Get
        End Property

        ''' <summary>
        ''' This pairs with DirCamPrincColumn. I_DirCamVersSedeColumn is not in this block; it sits
        ''' near the end of the class.
        ''' </summary>
        Public ReadOnly Property I_DirCamPrincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_DirCamPrinc
            End Get
        End Property

        Public ReadOnly Property I_DirCamUniLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_DirCamUniLoc
            End Get
        End Property

        Public ReadOnly Property I_DirCamTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_DirCamTot
            End Get
        End Property

        ''' <summary>
        ''' This pairs with ImpostaRMColumn. The next accessor, I_ImpostaRM_IAccColumn, pairs with
        ''' ImpostaRM_IAccColumn.
        ''' </summary>
        Public ReadOnly Property I_ImpostaRMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpostaRM
            End Get
        End Property

        Public ReadOnly Property I_ImpostaRM_IAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpostaRM_IAcc
            End Get
        End Property

        ''' <summary>
        ''' This pairs with TotSalColumn.
        ''' </summary>
        Public ReadOnly Property I_TotSalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_TotSal
            End Get
        End Property

        ''' <summary>
        ''' This starts the I_Ac2 partners, which follow the order of the base Ac2 group.
        ''' </summary>
        Public ReadOnly Property I_Ac2IrpegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Ac2Irpeg
            End Get
        End Property

        Public ReadOnly Property I_Ac2IrapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Ac2Irap
            End Get
        End Property

        Public ReadOnly Property I_Ac2QuadroMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Ac2QuadroM
            End Get
        End Property

        Public ReadOnly Property I_Ac2Q48Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Ac2Q48
            End Get
        End Property

        Public ReadOnly Property I_Ac2Q49Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Ac2Q49
            End Get
        End Property

        Public ReadOnly Property I_Ac2MaggIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Ac2MaggIres
            End Get
        End Property

        Public ReadOnly Property I_Ac2AddIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Ac2AddIres
            End Get
        End Property

        ''' <summary>
        ''' This is the last accessor of the first I_ block, and it pairs with TotAccIIColumn.
        ''' </summary>
        Public ReadOnly Property I_TotAccIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_TotAccII
            End Get
        End Property

        ''' <summary>
        ''' DatPreColumn breaks the run of I_ accessors. It has no I_ prefix and is not a partner of
        ''' either run, so positional counts across the two I_ runs must skip it.
        ''' </summary>
        Public ReadOnly Property DatPreColumn() As Global.System.Data.DataColumn
            Get
                ' DatPreColumn is neither DatVarColumn nor DataVerColumn; the three similar names
                ' return three separate fields.
                Return Me.dcDatPre
            End Get
        End Property

        ''' <summary>
        ''' This second I_ run mirrors the _Comp accessors from Irpeg_CompColumn onward, with I_ in
        ''' front and in the same order. It has no entry between I_Q23CS_CompColumn and
        ''' I_T_CompColumn for T7_Comp.
        ''' </summary>
        Public ReadOnly Property I_Irpeg_CompColumn() As Global.System.Data.DataColumn
            Get
                ' This pairs with Irpeg_CompColumn, since Substring(2) of "I_Irpeg_Comp" gives
                ' "Irpeg_Comp".
                Return Me.dcI_Irpeg_Comp
            End Get
        End Property

        Public ReadOnly Property I_Irap_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Irap_Comp
            End Get
        End Property

        ''' <summary>
        ''' This pairs with K_CompColumn.
        ''' </summary>
        Public ReadOnly Property I_K_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_K_Comp
            End Get
        End Property

        ''' <summary>
        ''' I_I1_CompColumn is the partner of I1_CompColumn. It is distinct from I_I_CompColumn,
        ''' which partners I_CompColumn.
        ''' </summary>
        Public ReadOnly Property I_I1_CompColumn() As Global.System.Data.DataColumn
            Get
                ' This pairs with I1_CompColumn. The next accessor, I_I2_CompColumn, pairs with
                ' I2_CompColumn.
                Return Me.dcI_I1_Comp
            End Get
        End Property

        Public ReadOnly Property I_I2_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_I2_Comp
            End Get
        End Property

        ''' <summary>
        ''' This pairs with M_CompColumn, not with I_M1_, I_M2_, I_M3_ or I_M3S_CompColumn.
        ''' </summary>
        Public ReadOnly Property I_M_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_M_Comp
            End Get
        End Property

        ''' <summary>
        ''' From here the S partners follow the base S order one for one.
        ''' </summary>
        Public ReadOnly Property I_Q2S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q2S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q3S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q3S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q3BS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q3BS_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q4AS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q4AS_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q4BS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q4BS_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q5S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q5S_Comp
            End Get
        End Property

        ''' <summary>
        ''' This pairs with Q6AS_CompColumn, and the three I_Q6BS accessors follow it.
        ''' </summary>
        Public ReadOnly Property I_Q6AS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q6AS_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q6BS_Att_S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q6BS_Att_S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q6BS_Cre_S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q6BS_Cre_S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q6BS_Alt_S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q6BS_Alt_S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q9S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q9S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q10S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q10S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q11AS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q11AS_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q11BS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q11BS_Comp
            End Get
        End Property

        ''' <summary>
        ''' This pairs with Q12S_CompColumn, not with I_Q12E_CompColumn further down.
        ''' </summary>
        Public ReadOnly Property I_Q12S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q12S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q13S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q13S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q14S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q14S_Comp
            End Get
        End Property

        ''' <summary>
        ''' This pairs with Q17TerrS_CompColumn, and I_Q17PartS_CompColumn follows.
        ''' </summary>
        Public ReadOnly Property I_Q17TerrS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q17TerrS_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q17PartS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q17PartS_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q18S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q18S_Comp
            End Get
        End Property

        ''' <summary>
        ''' This pairs with Q20S_CompColumn. I_Q20E_CompColumn sits near the end of the class.
        ''' </summary>
        Public ReadOnly Property I_Q20S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q20S_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q23S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q23S_Comp
            End Get
        End Property

        ''' <summary>
        ''' This pairs with Q23CS_CompColumn. The next accessor is I_T_CompColumn, while the base
        ''' run has T7_CompColumn next. A count-based pairing therefore slips by one from here
        ''' through I_I_CompColumn.
        ''' </summary>
        Public ReadOnly Property I_Q23CS_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q23CS_Comp
            End Get
        End Property

        ''' <summary>
        ''' This pairs with T_CompColumn, not T7_CompColumn, whose partner is the last accessor of
        ''' the class.
        ''' </summary>
        Public ReadOnly Property I_T_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_T_Comp
            End Get
        End Property

        ''' <summary>
        ''' This pairs with M1_CompColumn. I_M2_CompColumn and I_M3_CompColumn follow in order.
        ''' </summary>
        Public ReadOnly Property I_M1_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_M1_Comp
            End Get
        End Property

        Public ReadOnly Property I_M2_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_M2_Comp
            End Get
        End Property

        Public ReadOnly Property I_M3_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_M3_Comp
            End Get
        End Property

        ''' <summary>
        ''' This pairs with Q3E_CompColumn. The I_ E partners run Q3E, Q4E, Q12E, Q18E, as in the
        ''' base run.
        ''' </summary>
        Public ReadOnly Property I_Q3E_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q3E_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q4E_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q4E_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q12E_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q12E_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q18E_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q18E_Comp
            End Get
        End Property

        ''' <summary>
        ''' The doubled prefix is I_ placed before I_Comp, so this accessor is the partner of
        ''' I_CompColumn.
        ''' </summary>
        Public ReadOnly Property I_I_CompColumn() As Global.System.Data.DataColumn
            Get
                ' This is the last accessor of the second I_ run. The section where partners sit
                ' close by starts with DirCamVersSedeColumn next.
                Return Me.dcI_I_Comp
            End Get
        End Property

        ''' <summary>
        ''' From here on, each base column's I_ partner follows close by instead of sitting in the
        ''' I_ runs above. Position no longer tells which group a column belongs to, so match pairs
        ''' by name.
        ''' </summary>
        Public ReadOnly Property DirCamVersSedeColumn() As Global.System.Data.DataColumn
            Get
                ' Its partner is I_DirCamVersSedeColumn, the very next accessor. This column is
                ' not in the DirCamPrinc, DirCamUniLoc, DirCamTot run.
                Return Me.dcDirCamVersSede
            End Get
        End Property

        Public ReadOnly Property I_DirCamVersSedeColumn() As Global.System.Data.DataColumn
            Get
                ' This pairs with DirCamVersSedeColumn directly above.
                Return Me.dcI_DirCamVersSede
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_TotIRataTColumn, directly below. This column is separate from the IRata
        ''' columns such as ImpSosQ58IRataColumn.
        ''' </summary>
        Public ReadOnly Property TotIRataTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotIRataT
            End Get
        End Property

        Public ReadOnly Property I_TotIRataTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_TotIRataT
            End Get
        End Property

        ''' <summary>
        ''' Q20E, Q23E and Q23CE are _Comp columns kept apart from the main run. Their partners
        ''' follow as the next three accessors in the same order.
        ''' </summary>
        Public ReadOnly Property Q20E_CompColumn() As Global.System.Data.DataColumn
            Get
                ' Here the three base columns come first and their three partners after. Each
                ' column is therefore three accessors away from its partner, for example Q20E_Comp
                ' from I_Q20E_Comp.
                Return Me.dcQ20E_Comp
            End Get
        End Property

        ''' <summary>
        ''' Q23E_Comp pairs with I_Q23E_CompColumn, the second of the three partners.
        ''' </summary>
        Public ReadOnly Property Q23E_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23E_Comp
            End Get
        End Property

        ''' <summary>
        ''' This pairs with I_Q23CE_CompColumn. Q23CS_CompColumn in the main run is a different
        ''' column.
        ''' </summary>
        Public ReadOnly Property Q23CE_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQ23CE_Comp
            End Get
        End Property

        ''' <summary>
        ''' This pairs with Q20E_CompColumn, three accessors above.
        ''' </summary>
        Public ReadOnly Property I_Q20E_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q20E_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q23E_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q23E_Comp
            End Get
        End Property

        Public ReadOnly Property I_Q23CE_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_Q23CE_Comp
            End Get
        End Property

        ''' <summary>
        ''' DetraInvStartUpColumn and IntUtiInvStartUpColumn are listed together, and their I_
        ''' partners follow in the same order.
        ''' </summary>
        Public ReadOnly Property DetraInvStartUpColumn() As Global.System.Data.DataColumn
            Get
                ' Its partner is I_DetraInvStartUpColumn, two accessors below, because the two
                ' base columns come first.
                Return Me.dcDetraInvStartUp
            End Get
        End Property

        ''' <summary>
        ''' Its partner is I_IntUtiInvStartUpColumn, two accessors below.
        ''' </summary>
        Public ReadOnly Property IntUtiInvStartUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIntUtiInvStartUp
            End Get
        End Property

        Public ReadOnly Property I_DetraInvStartUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_DetraInvStartUp
            End Get
        End Property

        Public ReadOnly Property I_IntUtiInvStartUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_IntUtiInvStartUp
            End Get
        End Property

        ''' <summary>
        ''' ImpSosQ10Column stands apart from the ImpSos run that holds Q8, Q9 and Q14. Its partner,
        ''' I_ImpSosQ10Column, is the next accessor and is not in the first I_ block.
        ''' </summary>
        Public ReadOnly Property ImpSosQ10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSosQ10
            End Get
        End Property

        ''' <summary>
        ''' This pairs with ImpSosQ10Column directly above.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_ImpSosQ10
            End Get
        End Property

        ''' <summary>
        ''' M3S_CompColumn is a different column from M3_CompColumn above, because one letter
        ''' separates the names. Bridator partner is I_M3S_CompColumn.
        ''' </summary>
        Public ReadOnly Property M3S_CompColumn() As Global.System.Data.DataColumn
            Get
                ' The partner I_M3S_CompColumn is three accessors below, after Q22S_Ris_CompColumn
                ' and T2S_CompColumn, not the next one.
                Return Me.dcM3S_Comp
            End Get
        End Property

        ''' <summary>
        ''' Q22S_Ris_Comp keeps bridator inner underscore as part of the name. It is distinct from the
        ''' Q23S and Q23CS columns.
        ''' </summary>
        Public ReadOnly Property Q22S_Ris_CompColumn() As Global.System.Data.DataColumn
            Get
                ' Splitting this name on underscores gives Q22S, Ris and Comp, so take the name
                ' whole when matching it.
                Return Me.dcQ22S_Ris_Comp
            End Get
        End Property

        ''' <summary>
        ''' T2S_CompColumn is not T_CompColumn or T7_CompColumn; each of the three returns its own
        ''' field.
        ''' </summary>
        Public ReadOnly Property T2S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcT2S_Comp
            End Get
        End Property

        ''' <summary>
        ''' This pairs with M3S_CompColumn, three accessors above, and not with M3_CompColumn, whose
        ''' partner is I_M3_CompColumn.
        ''' </summary>
        Public ReadOnly Property I_M3S_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcI_M3S_Comp
            End Get
        End Property

        ''' <summary>
        ''' This partner of T7_CompColumn is kept at the end of the class rather than in the second
        ''' I_ run.
        ''' </summary>
        Public ReadOnly Property I_T7_CompColumn() As Global.System.Data.DataColumn
            Get
                ' This pairs with T7_CompColumn in the _Comp run. Substring(2) of "I_T7_Comp"
                ' gives "T7_Comp", so matching by name finds this pair even though matching by
                ' position does not.
                Return Me.dcI_T7_Comp
            End Get
        End Property

    End Class

End Class
