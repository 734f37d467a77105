Partial Public Class ds760_093
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_093DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each of these properties returns the column object held in bridator field. That object
        ''' belongs to this table instance, so use it only to index rows of this same table, not
        ''' rows of a copy made by Clone.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                ' The row's FLAG property reaches this getter through the table reference each row
                ' stores in its constructor. It calls the getter twice per access, once to index
                ' the row and once for ColumnName, so whatever object this returns is what FLAG
                ' reads from, writes to and reports by name.
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                ' Like every getter in this class, it returns the field as it stands, with no
                ' lookup, check or copy. If the field is Nothing, indexing a row with the result
                ' throws ArgumentNullException instead of returning a value.
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                ' DataColumn is a reference type, so the caller holds this table's own column.
                ' Changing ReadOnly, DefaultValue, AllowDBNull or MaxLength on it changes the
                ' schema of this table for every row at once.
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                ' Indexing a row with this object, as in row(table.FlagEditColumn), skips the
                ' by-name search that a string index performs. It also keeps working if ColumnName
                ' is changed later, because the object, not the name, selects the value.
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadre is the first of the three parts that FindByKey passes to Rows.Find.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                ' This column holds one of the values FindByKey matches on. Suppose it is in a
                ' primary key and constraints are enforced. Assigning a value on a row already in
                ' the table that repeats another row's full key then throws ConstraintException
                ' and keeps the old value. Inside BeginEdit, that check waits until EndEdit.
                Return dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' ChiaveCustom is the second part of the lookup key that FindByKey uses.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                ' ChiaveCustom is always the middle value in FindByKey's argument array. Swapping
                ' it with ChiavePadre in a call still compiles, since both parameters are String,
                ' but it searches for a different key and usually returns Nothing.
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ForzaQuadroColumn() As System.Data.DataColumn
            Get
                ' For a column without a typed row property, row(table.ForzaQuadroColumn) returns
                ' Object. A null cell comes back as DBNull.Value, not Nothing, so test it with
                ' row.IsNull(column) before converting the value.
                Return dcForzaQuadro
            End Get
        End Property

        Public ReadOnly Property Calc_UColumn() As System.Data.DataColumn
            Get
                ' row(column, DataRowVersion.Original) reads the value as of the last
                ' AcceptChanges, and comparing it with the Current value shows whether an edit
                ' changed this column since then. A row in the Added state has no Original
                ' version, and asking for one throws VersionNotFoundException.
                Return dcCalc_U
            End Get
        End Property

        Public ReadOnly Property UtiCredResColumn() As System.Data.DataColumn
            Get
                ' Writing through row(column) = value raises the table's ColumnChanging and
                ' ColumnChanged events with this same object in e.Column. Handlers can therefore
                ' compare e.Column to this getter's result instead of comparing names.
                Return dcUtiCredRes
            End Get
        End Property

        Public ReadOnly Property CreResSezIColumn() As System.Data.DataColumn
            Get
                ' Column.Ordinal gives this column's position, which is also its index in
                ' row.ItemArray. The ordinal shifts when an earlier column is removed or when
                ' SetOrdinal reorders columns, while this object stays the same, so hold the
                ' object rather than a saved ordinal.
                Return dcCreResSezI
            End Get
        End Property

        Public ReadOnly Property CreRicSezIColumn() As System.Data.DataColumn
            Get
                ' Filter and sort strings passed to Select or to a DataView name columns by their
                ' ColumnName text, not by this property. Build such strings from
                ' CreRicSezIColumn.ColumnName so that a renamed column does not leave a stale name
                ' in the filter.
                Return dcCreRicSezI
            End Get
        End Property

        Public ReadOnly Property CreSpettc1PerdColumn() As System.Data.DataColumn
            Get
                ' The DataType of this object decides what a value assigned through row(column) is
                ' converted to. A value that cannot be converted makes the assignment throw
                ' ArgumentException and leaves the cell unchanged.
                Return dcCreSpettc1Perd
            End Get
        End Property

        Public ReadOnly Property CreSpettPerColumn() As System.Data.DataColumn
            Get
                Return dcCreSpettPer
            End Get
        End Property

        Public ReadOnly Property RitenColumn() As System.Data.DataColumn
            Get
                ' A ColumnChanging handler that throws when e.Column is this object stops the
                ' assignment, because the event fires before the value is stored. The exception
                ' reaches the code that assigned the value, and the row keeps its old value for
                ' this column.
                Return dcRiten
            End Get
        End Property

        Public ReadOnly Property RitIVAColumn() As System.Data.DataColumn
            Get
                Return dcRitIVA
            End Get
        End Property

        Public ReadOnly Property IVASaldoColumn() As System.Data.DataColumn
            Get
                Return dcIVASaldo
            End Get
        End Property

        Public ReadOnly Property IRESAcconti17Column() As System.Data.DataColumn
            Get
                ' The property name is fixed in code, while ColumnName is data on the column. Code
                ' that writes column names out, for example into SQL text or XML, should read
                ' ColumnName from this object rather than assume it equals the property name
                ' without the Column suffix.
                Return dcIRESAcconti17
            End Get
        End Property

        Public ReadOnly Property IRESAccontiColumn() As System.Data.DataColumn
            Get
                Return dcIRESAcconti
            End Get
        End Property

        Public ReadOnly Property IRESSaldo17Column() As System.Data.DataColumn
            Get
                Return dcIRESSaldo17
            End Get
        End Property

        Public ReadOnly Property IRESSaldoColumn() As System.Data.DataColumn
            Get
                Return dcIRESSaldo
            End Get
        End Property

        Public ReadOnly Property ImpSost17Column() As System.Data.DataColumn
            Get
                Return dcImpSost17
            End Get
        End Property

        Public ReadOnly Property ImpSostColumn() As System.Data.DataColumn
            Get
                Return dcImpSost
            End Get
        End Property

        Public ReadOnly Property IRAPColumn() As System.Data.DataColumn
            Get
                ' Caption is separate from ColumnName. Changing it for display affects neither
                ' lookups nor filters, nor the name that typed accessors such as FLAG pass along
                ' with the value.
                Return dcIRAP
            End Get
        End Property

        Public ReadOnly Property RivIntCod09Column() As System.Data.DataColumn
            Get
                ' row.SetColumnError(column, text) attaches a message to this column of one row.
                ' row.HasErrors then becomes True and GetColumnsInError lists the column, until
                ' ClearErrors or a new SetColumnError with an empty text removes it.
                Return dcRivIntCod09
            End Get
        End Property

        Public ReadOnly Property RivIntCod50Column() As System.Data.DataColumn
            Get
                Return dcRivIntCod50
            End Get
        End Property

        Public ReadOnly Property RivIntCodVSColumn() As System.Data.DataColumn
            Get
                Return dcRivIntCodVS
            End Get
        End Property

        Public ReadOnly Property RivIntCodTSColumn() As System.Data.DataColumn
            Get
                Return dcRivIntCodTS
            End Get
        End Property

        Public ReadOnly Property CreRivColumn() As System.Data.DataColumn
            Get
                Return dcCreRiv
            End Get
        End Property

        Public ReadOnly Property CreImpResColumn() As System.Data.DataColumn
            Get
                Return dcCreImpRes
            End Get
        End Property

        Public ReadOnly Property CreImpF24Column() As System.Data.DataColumn
            Get
                Return dcCreImpF24
            End Get
        End Property

        Public ReadOnly Property SezI_TotDiCuiIresColumn() As System.Data.DataColumn
            Get
                Return dcSezI_TotDiCuiIres
            End Get
        End Property

        Public ReadOnly Property CreUtiComp2LColumn() As System.Data.DataColumn
            Get
                Return dcCreUtiComp2L
            End Get
        End Property

        Public ReadOnly Property CreUtiComp3LColumn() As System.Data.DataColumn
            Get
                Return dcCreUtiComp3L
            End Get
        End Property

        Public ReadOnly Property CreUtiCompL3Column() As System.Data.DataColumn
            Get
                Return dcCreUtiCompL3
            End Get
        End Property

        Public ReadOnly Property CreImpResComp2LColumn() As System.Data.DataColumn
            Get
                Return dcCreImpResComp2L
            End Get
        End Property

        Public ReadOnly Property CreImpResComp3LColumn() As System.Data.DataColumn
            Get
                Return dcCreImpResComp3L
            End Get
        End Property

        Public ReadOnly Property CreImpResCompL3Column() As System.Data.DataColumn
            Get
                Return dcCreImpResCompL3
            End Get
        End Property

        Public ReadOnly Property RU64850Column() As System.Data.DataColumn
            Get
                Return dcRU64850
            End Get
        End Property

        Public ReadOnly Property CreImpResCompColumn() As System.Data.DataColumn
            Get
                Return dcCreImpResComp
            End Get
        End Property

        Public ReadOnly Property U21_c1Column() As System.Data.DataColumn
            Get
                ' Between BeginEdit and EndEdit, a value assigned through this column is held as
                ' the Proposed version. row(column) returns it, row(column,
                ' DataRowVersion.Current) still gives the value from before the edit, and
                ' CancelEdit drops the proposed value.
                Return dcU21_c1
            End Get
        End Property

        Public ReadOnly Property U22_c2Column() As System.Data.DataColumn
            Get
                Return dcU22_c2
            End Get
        End Property

        Public ReadOnly Property U23_c2Column() As System.Data.DataColumn
            Get
                Return dcU23_c2
            End Get
        End Property

        Public ReadOnly Property U24DaF24Column() As System.Data.DataColumn
            Get
                Return dcU24DaF24
            End Get
        End Property

        Public ReadOnly Property U24_c1Column() As System.Data.DataColumn
            Get
                Return dcU24_c1
            End Get
        End Property

        Public ReadOnly Property U24_c2Column() As System.Data.DataColumn
            Get
                Return dcU24_c2
            End Get
        End Property

        Public ReadOnly Property U25_c1Column() As System.Data.DataColumn
            Get
                Return dcU25_c1
            End Get
        End Property

        Public ReadOnly Property U25_c2Column() As System.Data.DataColumn
            Get
                Return dcU25_c2
            End Get
        End Property

        Public ReadOnly Property U26_c2TNColumn() As System.Data.DataColumn
            Get
                Return dcU26_c2TN
            End Get
        End Property

        Public ReadOnly Property U26_c1GNGCColumn() As System.Data.DataColumn
            Get
                Return dcU26_c1GNGC
            End Get
        End Property

        Public ReadOnly Property U26_c2GNGCColumn() As System.Data.DataColumn
            Get
                Return dcU26_c2GNGC
            End Get
        End Property

        Public ReadOnly Property U26_c2PNColumn() As System.Data.DataColumn
            Get
                Return dcU26_c2PN
            End Get
        End Property

        Public ReadOnly Property U26_c1Column() As System.Data.DataColumn
            Get
                Return dcU26_c1
            End Get
        End Property

        Public ReadOnly Property U26_c2Column() As System.Data.DataColumn
            Get
                Return dcU26_c2
            End Get
        End Property

        Public ReadOnly Property U27_c1Column() As System.Data.DataColumn
            Get
                Return dcU27_c1
            End Get
        End Property

        Public ReadOnly Property U28_c2Column() As System.Data.DataColumn
            Get
                Return dcU28_c2
            End Get
        End Property

        Public ReadOnly Property F24TrimestreColumn() As System.Data.DataColumn
            Get
                ' Assigning DBNull.Value through this column clears the cell only when AllowDBNull
                ' is True. Otherwise the assignment throws NoNullAllowedException, and the columns
                ' of a primary key never allow it.
                Return dcF24Trimestre
            End Get
        End Property

        Public ReadOnly Property NoTrasfCredF24Column() As System.Data.DataColumn
            Get
                Return dcNoTrasfCredF24
            End Get
        End Property

        Public ReadOnly Property AnnoRicCreIIColumn() As System.Data.DataColumn
            Get
                Return dcAnnoRicCreII
            End Get
        End Property

        Public ReadOnly Property U31IntColumn() As System.Data.DataColumn
            Get
                Return dcU31Int
            End Get
        End Property

        Public ReadOnly Property U31CapColumn() As System.Data.DataColumn
            Get
                Return dcU31Cap
            End Get
        End Property

        Public ReadOnly Property U32CreRicIntColumn() As System.Data.DataColumn
            Get
                Return dcU32CreRicInt
            End Get
        End Property

        Public ReadOnly Property U32CreRicCapColumn() As System.Data.DataColumn
            Get
                Return dcU32CreRicCap
            End Get
        End Property

        Public ReadOnly Property U33IntColumn() As System.Data.DataColumn
            Get
                Return dcU33Int
            End Get
        End Property

        Public ReadOnly Property U33CapColumn() As System.Data.DataColumn
            Get
                Return dcU33Cap
            End Get
        End Property

        Public ReadOnly Property U34IntColumn() As System.Data.DataColumn
            Get
                Return dcU34Int
            End Get
        End Property

        Public ReadOnly Property U34CapColumn() As System.Data.DataColumn
            Get
                Return dcU34Cap
            End Get
        End Property

        Public ReadOnly Property U35IntColumn() As System.Data.DataColumn
            Get
                Return dcU35Int
            End Get
        End Property

        Public ReadOnly Property U35CapColumn() As System.Data.DataColumn
            Get
                Return dcU35Cap
            End Get
        End Property

        Public ReadOnly Property U36CreTrIntTNColumn() As System.Data.DataColumn
            Get
                Return dcU36CreTrIntTN
            End Get
        End Property

        Public ReadOnly Property U36CreTrCapTNColumn() As System.Data.DataColumn
            Get
                Return dcU36CreTrCapTN
            End Get
        End Property

        Public ReadOnly Property U36CreTrIntGNGCColumn() As System.Data.DataColumn
            Get
                Return dcU36CreTrIntGNGC
            End Get
        End Property

        Public ReadOnly Property U36CreTrCapGNGCColumn() As System.Data.DataColumn
            Get
                Return dcU36CreTrCapGNGC
            End Get
        End Property

        Public ReadOnly Property U36CreTrIntPNColumn() As System.Data.DataColumn
            Get
                Return dcU36CreTrIntPN
            End Get
        End Property

        Public ReadOnly Property U36CreTrCapPNColumn() As System.Data.DataColumn
            Get
                Return dcU36CreTrCapPN
            End Get
        End Property

        Public ReadOnly Property U36CreTrasfIntColumn() As System.Data.DataColumn
            Get
                Return dcU36CreTrasfInt
            End Get
        End Property

        Public ReadOnly Property U36CreTrasfCapColumn() As System.Data.DataColumn
            Get
                Return dcU36CreTrasfCap
            End Get
        End Property

        Public ReadOnly Property U37IntColumn() As System.Data.DataColumn
            Get
                Return dcU37Int
            End Get
        End Property

        Public ReadOnly Property U37CapColumn() As System.Data.DataColumn
            Get
                Return dcU37Cap
            End Get
        End Property

        Public ReadOnly Property U37DiCuiF24IntColumn() As System.Data.DataColumn
            Get
                Return dcU37DiCuiF24Int
            End Get
        End Property

        Public ReadOnly Property U37DiCuiF24CapColumn() As System.Data.DataColumn
            Get
                Return dcU37DiCuiF24Cap
            End Get
        End Property

        Public ReadOnly Property U100c1Column() As System.Data.DataColumn
            Get
                ' For a String column with a positive MaxLength, assigning a longer string throws
                ' ArgumentException. The default MaxLength of -1 means no limit, and the setting
                ' has no effect on non-string columns.
                Return dcU100c1
            End Get
        End Property

        Public ReadOnly Property U100c1AColumn() As System.Data.DataColumn
            Get
                Return dcU100c1A
            End Get
        End Property

        Public ReadOnly Property U100c1BColumn() As System.Data.DataColumn
            Get
                Return dcU100c1B
            End Get
        End Property

        Public ReadOnly Property U100c2Column() As System.Data.DataColumn
            Get
                Return dcU100c2
            End Get
        End Property

        Public ReadOnly Property U100c2AColumn() As System.Data.DataColumn
            Get
                Return dcU100c2A
            End Get
        End Property

        Public ReadOnly Property U100c3Column() As System.Data.DataColumn
            Get
                Return dcU100c3
            End Get
        End Property

        Public ReadOnly Property U100c3AColumn() As System.Data.DataColumn
            Get
                Return dcU100c3A
            End Get
        End Property

        Public ReadOnly Property U100c4Column() As System.Data.DataColumn
            Get
                Return dcU100c4
            End Get
        End Property

        Public ReadOnly Property U100c5Column() As System.Data.DataColumn
            Get
                Return dcU100c5
            End Get
        End Property

        Public ReadOnly Property U100c6Column() As System.Data.DataColumn
            Get
                Return dcU100c6
            End Get
        End Property

        Public ReadOnly Property U100c7Column() As System.Data.DataColumn
            Get
                Return dcU100c7
            End Get
        End Property

        Public ReadOnly Property U100c8Column() As System.Data.DataColumn
            Get
                Return dcU100c8
            End Get
        End Property

        Public ReadOnly Property U100c9Column() As System.Data.DataColumn
            Get
                Return dcU100c9
            End Get
        End Property

        Public ReadOnly Property U101c1Column() As System.Data.DataColumn
            Get
                Return dcU101c1
            End Get
        End Property

        Public ReadOnly Property U101c1AColumn() As System.Data.DataColumn
            Get
                Return dcU101c1A
            End Get
        End Property

        Public ReadOnly Property U101c1BColumn() As System.Data.DataColumn
            Get
                Return dcU101c1B
            End Get
        End Property

        Public ReadOnly Property U101c2Column() As System.Data.DataColumn
            Get
                Return dcU101c2
            End Get
        End Property

        Public ReadOnly Property U101c2AColumn() As System.Data.DataColumn
            Get
                Return dcU101c2A
            End Get
        End Property

        Public ReadOnly Property U101c3Column() As System.Data.DataColumn
            Get
                Return dcU101c3
            End Get
        End Property

        Public ReadOnly Property U101c4Column() As System.Data.DataColumn
            Get
                Return dcU101c4
            End Get
        End Property

        Public ReadOnly Property U101c5Column() As System.Data.DataColumn
            Get
                Return dcU101c5
            End Get
        End Property

        Public ReadOnly Property U101c6Column() As System.Data.DataColumn
            Get
                Return dcU101c6
            End Get
        End Property

        Public ReadOnly Property U101c7Column() As System.Data.DataColumn
            Get
                Return dcU101c7
            End Get
        End Property

        Public ReadOnly Property U101c8Column() As System.Data.DataColumn
            Get
                Return dcU101c8
            End Get
        End Property

        Public ReadOnly Property U101c8AColumn() As System.Data.DataColumn
            Get
                Return dcU101c8A
            End Get
        End Property

        Public ReadOnly Property U101c8BColumn() As System.Data.DataColumn
            Get
                Return dcU101c8B
            End Get
        End Property

        Public ReadOnly Property U101c9Column() As System.Data.DataColumn
            Get
                Return dcU101c9
            End Get
        End Property

        Public ReadOnly Property U101c9AColumn() As System.Data.DataColumn
            Get
                Return dcU101c9A
            End Get
        End Property

        Public ReadOnly Property U101c10Column() As System.Data.DataColumn
            Get
                Return dcU101c10
            End Get
        End Property

        Public ReadOnly Property U101c11Column() As System.Data.DataColumn
            Get
                Return dcU101c11
            End Get
        End Property

        Public ReadOnly Property U101c12Column() As System.Data.DataColumn
            Get
                Return dcU101c12
            End Get
        End Property

        Public ReadOnly Property U101c13Column() As System.Data.DataColumn
            Get
                Return dcU101c13
            End Get
        End Property

        Public ReadOnly Property U101c14Column() As System.Data.DataColumn
            Get
                Return dcU101c14
            End Get
        End Property

        Public ReadOnly Property U101c15Column() As System.Data.DataColumn
            Get
                Return dcU101c15
            End Get
        End Property

        Public ReadOnly Property U101c16Column() As System.Data.DataColumn
            Get
                Return dcU101c16
            End Get
        End Property

        Public ReadOnly Property U101c16AColumn() As System.Data.DataColumn
            Get
                Return dcU101c16A
            End Get
        End Property

        Public ReadOnly Property U101c16BColumn() As System.Data.DataColumn
            Get
                Return dcU101c16B
            End Get
        End Property

        Public ReadOnly Property U101c17Column() As System.Data.DataColumn
            Get
                Return dcU101c17
            End Get
        End Property

        Public ReadOnly Property U101c17AColumn() As System.Data.DataColumn
            Get
                Return dcU101c17A
            End Get
        End Property

        Public ReadOnly Property U101c18Column() As System.Data.DataColumn
            Get
                Return dcU101c18
            End Get
        End Property

        Public ReadOnly Property U101c19Column() As System.Data.DataColumn
            Get
                Return dcU101c19
            End Get
        End Property

        Public ReadOnly Property U101c20Column() As System.Data.DataColumn
            Get
                Return dcU101c20
            End Get
        End Property

        Public ReadOnly Property U101c21Column() As System.Data.DataColumn
            Get
                Return dcU101c21
            End Get
        End Property

        Public ReadOnly Property U101c22Column() As System.Data.DataColumn
            Get
                Return dcU101c22
            End Get
        End Property

        Public ReadOnly Property U101c23Column() As System.Data.DataColumn
            Get
                Return dcU101c23
            End Get
        End Property

        Public ReadOnly Property U102c1Column() As System.Data.DataColumn
            Get
                ' DefaultValue is copied into each row when the row is created, including rows
                ' made by New_760_093Row. Changing it later leaves the values in existing rows
                ' untouched.
                Return dcU102c1
            End Get
        End Property

        Public ReadOnly Property U102c1AColumn() As System.Data.DataColumn
            Get
                Return dcU102c1A
            End Get
        End Property

        Public ReadOnly Property U102c1BColumn() As System.Data.DataColumn
            Get
                Return dcU102c1B
            End Get
        End Property

        Public ReadOnly Property U102c2Column() As System.Data.DataColumn
            Get
                Return dcU102c2
            End Get
        End Property

        Public ReadOnly Property U102c2AColumn() As System.Data.DataColumn
            Get
                Return dcU102c2A
            End Get
        End Property

        Public ReadOnly Property U102c3Column() As System.Data.DataColumn
            Get
                Return dcU102c3
            End Get
        End Property

        Public ReadOnly Property U102c4Column() As System.Data.DataColumn
            Get
                Return dcU102c4
            End Get
        End Property

        Public ReadOnly Property U102c5Column() As System.Data.DataColumn
            Get
                Return dcU102c5
            End Get
        End Property

        Public ReadOnly Property U102c6Column() As System.Data.DataColumn
            Get
                Return dcU102c6
            End Get
        End Property

        Public ReadOnly Property U102c7Column() As System.Data.DataColumn
            Get
                Return dcU102c7
            End Get
        End Property

        Public ReadOnly Property U110c1Column() As System.Data.DataColumn
            Get
                Return dcU110c1
            End Get
        End Property

        Public ReadOnly Property U110c2Column() As System.Data.DataColumn
            Get
                Return dcU110c2
            End Get
        End Property

        Public ReadOnly Property U110c3Column() As System.Data.DataColumn
            Get
                Return dcU110c3
            End Get
        End Property

        Public ReadOnly Property U110c4Column() As System.Data.DataColumn
            Get
                Return dcU110c4
            End Get
        End Property

        Public ReadOnly Property U110c5Column() As System.Data.DataColumn
            Get
                Return dcU110c5
            End Get
        End Property

        Public ReadOnly Property U110c6Column() As System.Data.DataColumn
            Get
                Return dcU110c6
            End Get
        End Property

        Public ReadOnly Property U110c7Column() As System.Data.DataColumn
            Get
                Return dcU110c7
            End Get
        End Property

        Public ReadOnly Property U110c8Column() As System.Data.DataColumn
            Get
                Return dcU110c8
            End Get
        End Property

        Public ReadOnly Property U110c9Column() As System.Data.DataColumn
            Get
                Return dcU110c9
            End Get
        End Property

        Public ReadOnly Property U130c1Column() As System.Data.DataColumn
            Get
                Return dcU130c1
            End Get
        End Property

        Public ReadOnly Property U130c2Column() As System.Data.DataColumn
            Get
                Return dcU130c2
            End Get
        End Property

        Public ReadOnly Property U130c3Column() As System.Data.DataColumn
            Get
                Return dcU130c3
            End Get
        End Property

        Public ReadOnly Property U130c4Column() As System.Data.DataColumn
            Get
                Return dcU130c4
            End Get
        End Property

        Public ReadOnly Property U130c4AColumn() As System.Data.DataColumn
            Get
                Return dcU130c4A
            End Get
        End Property

        Public ReadOnly Property U130c4BColumn() As System.Data.DataColumn
            Get
                Return dcU130c4B
            End Get
        End Property

        Public ReadOnly Property U130c4CColumn() As System.Data.DataColumn
            Get
                Return dcU130c4C
            End Get
        End Property

        Public ReadOnly Property U130c5Column() As System.Data.DataColumn
            Get
                Return dcU130c5
            End Get
        End Property

        Public ReadOnly Property U130c6Column() As System.Data.DataColumn
            Get
                Return dcU130c6
            End Get
        End Property

        Public ReadOnly Property U140c1Column() As System.Data.DataColumn
            Get
                Return dcU140c1
            End Get
        End Property

        Public ReadOnly Property U140c2Column() As System.Data.DataColumn
            Get
                Return dcU140c2
            End Get
        End Property

        Public ReadOnly Property U140c3Column() As System.Data.DataColumn
            Get
                Return dcU140c3
            End Get
        End Property

        Public ReadOnly Property U140c4Column() As System.Data.DataColumn
            Get
                Return dcU140c4
            End Get
        End Property

        Public ReadOnly Property U140c4AColumn() As System.Data.DataColumn
            Get
                Return dcU140c4A
            End Get
        End Property

        Public ReadOnly Property U140c4BColumn() As System.Data.DataColumn
            Get
                Return dcU140c4B
            End Get
        End Property

        Public ReadOnly Property U140c4CColumn() As System.Data.DataColumn
            Get
                Return dcU140c4C
            End Get
        End Property

        Public ReadOnly Property U140c5Column() As System.Data.DataColumn
            Get
                Return dcU140c5
            End Get
        End Property

        Public ReadOnly Property U141c1Column() As System.Data.DataColumn
            Get
                Return dcU141c1
            End Get
        End Property

        Public ReadOnly Property U141c2Column() As System.Data.DataColumn
            Get
                Return dcU141c2
            End Get
        End Property

        Public ReadOnly Property U141c3Column() As System.Data.DataColumn
            Get
                Return dcU141c3
            End Get
        End Property

        Public ReadOnly Property U141c4Column() As System.Data.DataColumn
            Get
                Return dcU141c4
            End Get
        End Property

        Public ReadOnly Property U141c5Column() As System.Data.DataColumn
            Get
                Return dcU141c5
            End Get
        End Property

        Public ReadOnly Property U141c6Column() As System.Data.DataColumn
            Get
                Return dcU141c6
            End Get
        End Property

        Public ReadOnly Property U141c7Column() As System.Data.DataColumn
            Get
                Return dcU141c7
            End Get
        End Property

        Public ReadOnly Property U141c8Column() As System.Data.DataColumn
            Get
                Return dcU141c8
            End Get
        End Property

        Public ReadOnly Property U152c1Column() As System.Data.DataColumn
            Get
                Return dcU152c1
            End Get
        End Property

        Public ReadOnly Property U152c2Column() As System.Data.DataColumn
            Get
                Return dcU152c2
            End Get
        End Property

        Public ReadOnly Property U152c3Column() As System.Data.DataColumn
            Get
                Return dcU152c3
            End Get
        End Property

        Public ReadOnly Property U152c4Column() As System.Data.DataColumn
            Get
                Return dcU152c4
            End Get
        End Property

        Public ReadOnly Property U153c1AColumn() As System.Data.DataColumn
            Get
                Return dcU153c1A
            End Get
        End Property

        Public ReadOnly Property U153c2Column() As System.Data.DataColumn
            Get
                Return dcU153c2
            End Get
        End Property

        Public ReadOnly Property U153c2AColumn() As System.Data.DataColumn
            Get
                Return dcU153c2A
            End Get
        End Property

        Public ReadOnly Property U153c3AColumn() As System.Data.DataColumn
            Get
                Return dcU153c3A
            End Get
        End Property

        Public ReadOnly Property U153c4Column() As System.Data.DataColumn
            Get
                Return dcU153c4
            End Get
        End Property

        Public ReadOnly Property U153c5Column() As System.Data.DataColumn
            Get
                Return dcU153c5
            End Get
        End Property

        Public ReadOnly Property U153c6Column() As System.Data.DataColumn
            Get
                Return dcU153c6
            End Get
        End Property

        Public ReadOnly Property U154c1AColumn() As System.Data.DataColumn
            Get
                Return dcU154c1A
            End Get
        End Property

        Public ReadOnly Property U154c2Column() As System.Data.DataColumn
            Get
                Return dcU154c2
            End Get
        End Property

        Public ReadOnly Property U154c2AColumn() As System.Data.DataColumn
            Get
                Return dcU154c2A
            End Get
        End Property

        Public ReadOnly Property U154c4Column() As System.Data.DataColumn
            Get
                Return dcU154c4
            End Get
        End Property

        Public ReadOnly Property U154c5Column() As System.Data.DataColumn
            Get
                Return dcU154c5
            End Get
        End Property

        Public ReadOnly Property U154c8AColumn() As System.Data.DataColumn
            Get
                Return dcU154c8A
            End Get
        End Property

        Public ReadOnly Property U154c9Column() As System.Data.DataColumn
            Get
                Return dcU154c9
            End Get
        End Property

        Public ReadOnly Property U154c9AColumn() As System.Data.DataColumn
            Get
                Return dcU154c9A
            End Get
        End Property

        Public ReadOnly Property U154c11Column() As System.Data.DataColumn
            Get
                Return dcU154c11
            End Get
        End Property

        Public ReadOnly Property U154c12Column() As System.Data.DataColumn
            Get
                Return dcU154c12
            End Get
        End Property

        Public ReadOnly Property U154c15Column() As System.Data.DataColumn
            Get
                Return dcU154c15
            End Get
        End Property

        Public ReadOnly Property U154c16AColumn() As System.Data.DataColumn
            Get
                Return dcU154c16A
            End Get
        End Property

        Public ReadOnly Property U154c17Column() As System.Data.DataColumn
            Get
                Return dcU154c17
            End Get
        End Property

        Public ReadOnly Property U154c17AColumn() As System.Data.DataColumn
            Get
                Return dcU154c17A
            End Get
        End Property

        Public ReadOnly Property U154c19Column() As System.Data.DataColumn
            Get
                Return dcU154c19
            End Get
        End Property

        Public ReadOnly Property U154c20Column() As System.Data.DataColumn
            Get
                Return dcU154c20
            End Get
        End Property

        Public ReadOnly Property U154c23Column() As System.Data.DataColumn
            Get
                Return dcU154c23
            End Get
        End Property

        Public ReadOnly Property U155c1AColumn() As System.Data.DataColumn
            Get
                Return dcU155c1A
            End Get
        End Property

        Public ReadOnly Property U155c2Column() As System.Data.DataColumn
            Get
                Return dcU155c2
            End Get
        End Property

        Public ReadOnly Property U155c2AColumn() As System.Data.DataColumn
            Get
                Return dcU155c2A
            End Get
        End Property

        Public ReadOnly Property U155c4Column() As System.Data.DataColumn
            Get
                Return dcU155c4
            End Get
        End Property

        Public ReadOnly Property U155c5Column() As System.Data.DataColumn
            Get
                Return dcU155c5
            End Get
        End Property

        Public ReadOnly Property U156c3Column() As System.Data.DataColumn
            Get
                Return dcU156c3
            End Get
        End Property

        Public ReadOnly Property U156c4Column() As System.Data.DataColumn
            Get
                Return dcU156c4
            End Get
        End Property

        Public ReadOnly Property U156c5Column() As System.Data.DataColumn
            Get
                Return dcU156c5
            End Get
        End Property

        Public ReadOnly Property U156c6Column() As System.Data.DataColumn
            Get
                Return dcU156c6
            End Get
        End Property

        Public ReadOnly Property U156c7Column() As System.Data.DataColumn
            Get
                Return dcU156c7
            End Get
        End Property

        Public ReadOnly Property U156c8Column() As System.Data.DataColumn
            Get
                Return dcU156c8
            End Get
        End Property

        Public ReadOnly Property U156c9Column() As System.Data.DataColumn
            Get
                Return dcU156c9
            End Get
        End Property

        Public ReadOnly Property U160Column() As System.Data.DataColumn
            Get
                Return dcU160
            End Get
        End Property

        Public ReadOnly Property U401Column() As System.Data.DataColumn
            Get
                Return dcU401
            End Get
        End Property

        Public ReadOnly Property U402Column() As System.Data.DataColumn
            Get
                Return dcU402
            End Get
        End Property

        Public ReadOnly Property U403Column() As System.Data.DataColumn
            Get
                Return dcU403
            End Get
        End Property

        Public ReadOnly Property U404VersRitColumn() As System.Data.DataColumn
            Get
                Return dcU404VersRit
            End Get
        End Property

        Public ReadOnly Property U404IvaColumn() As System.Data.DataColumn
            Get
                Return dcU404Iva
            End Get
        End Property

        Public ReadOnly Property U404IvaSalColumn() As System.Data.DataColumn
            Get
                Return dcU404IvaSal
            End Get
        End Property

        Public ReadOnly Property U404IresColumn() As System.Data.DataColumn
            Get
                Return dcU404Ires
            End Get
        End Property

        Public ReadOnly Property U404IresSalColumn() As System.Data.DataColumn
            Get
                Return dcU404IresSal
            End Get
        End Property

        Public ReadOnly Property U404ImpSostColumn() As System.Data.DataColumn
            Get
                Return dcU404ImpSost
            End Get
        End Property

        Public ReadOnly Property U404CompColumn() As System.Data.DataColumn
            Get
                Return dcU404Comp
            End Get
        End Property

        Public ReadOnly Property U405Column() As System.Data.DataColumn
            Get
                Return dcU405
            End Get
        End Property

        Public ReadOnly Property U406TNColumn() As System.Data.DataColumn
            Get
                Return dcU406TN
            End Get
        End Property

        Public ReadOnly Property U406GNGCColumn() As System.Data.DataColumn
            Get
                Return dcU406GNGC
            End Get
        End Property

        Public ReadOnly Property U406PNColumn() As System.Data.DataColumn
            Get
                Return dcU406PN
            End Get
        End Property

        Public ReadOnly Property U406Column() As System.Data.DataColumn
            Get
                Return dcU406
            End Get
        End Property

        Public ReadOnly Property U407Column() As System.Data.DataColumn
            Get
                Return dcU407
            End Get
        End Property

        Public ReadOnly Property U407DiCuiF24Column() As System.Data.DataColumn
            Get
                Return dcU407DiCuiF24
            End Get
        End Property

        Public ReadOnly Property U407DiCuiIresColumn() As System.Data.DataColumn
            Get
                Return dcU407DiCuiIres
            End Get
        End Property

        Public ReadOnly Property U512ResRUColumn() As System.Data.DataColumn
            Get
                ' table.Compute with an aggregate such as "Sum(" plus this column's ColumnName
                ' plus ")" totals the column over the table's rows without a loop. A name
                ' containing spaces or symbols must be wrapped in square brackets in that text.
                Return dcU512ResRU
            End Get
        End Property

        Public ReadOnly Property U512ManColumn() As System.Data.DataColumn
            Get
                Return dcU512Man
            End Get
        End Property

        Public ReadOnly Property U512c1Column() As System.Data.DataColumn
            Get
                Return dcU512c1
            End Get
        End Property

        Public ReadOnly Property U512c2Column() As System.Data.DataColumn
            Get
                Return dcU512c2
            End Get
        End Property

        Public ReadOnly Property U512c3Column() As System.Data.DataColumn
            Get
                Return dcU512c3
            End Get
        End Property

        Public ReadOnly Property U512c4Column() As System.Data.DataColumn
            Get
                Return dcU512c4
            End Get
        End Property

        Public ReadOnly Property U512c5Column() As System.Data.DataColumn
            Get
                Return dcU512c5
            End Get
        End Property

        Public ReadOnly Property U513_DiCuiF24Column() As System.Data.DataColumn
            Get
                Return dcU513_DiCuiF24
            End Get
        End Property

        Public ReadOnly Property U513Column() As System.Data.DataColumn
            Get
                Return dcU513
            End Get
        End Property

        Public ReadOnly Property U514Column() As System.Data.DataColumn
            Get
                Return dcU514
            End Get
        End Property

        Public ReadOnly Property U515Column() As System.Data.DataColumn
            Get
                Return dcU515
            End Get
        End Property

        Public ReadOnly Property U516Column() As System.Data.DataColumn
            Get
                Return dcU516
            End Get
        End Property

        Public ReadOnly Property U517Column() As System.Data.DataColumn
            Get
                Return dcU517
            End Get
        End Property

        Public ReadOnly Property U518Column() As System.Data.DataColumn
            Get
                Return dcU518
            End Get
        End Property

        Public ReadOnly Property U519Column() As System.Data.DataColumn
            Get
                Return dcU519
            End Get
        End Property

        Public ReadOnly Property U520Column() As System.Data.DataColumn
            Get
                Return dcU520
            End Get
        End Property

        Public ReadOnly Property U521Column() As System.Data.DataColumn
            Get
                Return dcU521
            End Get
        End Property

        Public ReadOnly Property U522LimCompColumn() As System.Data.DataColumn
            Get
                ' A DataView whose Sort names this column orders its rows by it without reordering
                ' Rows itself. Item and the enumerator of this table therefore keep insertion
                ' order however the view is sorted.
                Return dcU522LimComp
            End Get
        End Property

        Public ReadOnly Property U522c1Column() As System.Data.DataColumn
            Get
                Return dcU522c1
            End Get
        End Property

        Public ReadOnly Property U522c2Column() As System.Data.DataColumn
            Get
                Return dcU522c2
            End Get
        End Property

        Public ReadOnly Property U522c3Column() As System.Data.DataColumn
            Get
                Return dcU522c3
            End Get
        End Property

        Public ReadOnly Property SezVIC_3_TotResiduoColumn() As System.Data.DataColumn
            Get
                ' Setting Expression on the returned column turns every row's value into a
                ' computed one and makes the column read-only. Code that writes through
                ' row(column) would then throw ReadOnlyException.
                Return dcSezVIC_3_TotResiduo
            End Get
        End Property

        Public ReadOnly Property SezVIC_4_TotAmmEccColumn() As System.Data.DataColumn
            Get
                Return dcSezVIC_4_TotAmmEcc
            End Get
        End Property

        Public ReadOnly Property SezVIC_4_TotResiduoColumn() As System.Data.DataColumn
            Get
                Return dcSezVIC_4_TotResiduo
            End Get
        End Property

        Public ReadOnly Property SezVIC_5_TotAmmEccColumn() As System.Data.DataColumn
            Get
                Return dcSezVIC_5_TotAmmEcc
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As System.Data.DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property NumSezIColumn() As System.Data.DataColumn
            Get
                ' If ReadOnly is True on this column, assigning a value on a row already added to
                ' the table throws ReadOnlyException. Reading the value is unaffected.
                Return dcNumSezI
            End Get
        End Property

        Public ReadOnly Property NumSezVIAColumn() As System.Data.DataColumn
            Get
                Return dcNumSezVIA
            End Get
        End Property

        Public ReadOnly Property NumSezVIBColumn() As System.Data.DataColumn
            Get
                Return dcNumSezVIB
            End Get
        End Property

        Public ReadOnly Property NumSezIV_TitEffColumn() As System.Data.DataColumn
            Get
                Return dcNumSezIV_TitEff
            End Get
        End Property

        Public ReadOnly Property NumSezIV_CumuloColumn() As System.Data.DataColumn
            Get
                Return dcNumSezIV_Cumulo
            End Get
        End Property

        Public ReadOnly Property NumSezVIC_3Column() As System.Data.DataColumn
            Get
                Return dcNumSezVIC_3
            End Get
        End Property

        Public ReadOnly Property NumSezVIC_4Column() As System.Data.DataColumn
            Get
                Return dcNumSezVIC_4
            End Get
        End Property

        Public ReadOnly Property NumSezVIC_5Column() As System.Data.DataColumn
            Get
                Return dcNumSezVIC_5
            End Get
        End Property

        Public ReadOnly Property U516_FlagColumn() As System.Data.DataColumn
            Get
                ' Setting Unique to True on this column adds a unique constraint to the table.
                ' From then on, a duplicate value on an added row throws ConstraintException, and
                ' if existing rows already hold duplicates, the Unique assignment itself throws.
                Return dcU516_Flag
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the third and last part of the lookup key that FindByKey uses. It is a
        ''' string there, like the other two parts.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                ' When this column holds text, "07" and "7" are different keys. FindByKey then
                ' finds a row only when it is given the exact stored spelling.
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                ' The returned column's Table property is this instance. Checking column.Table Is
                ' someTable before indexing a row of someTable avoids the ArgumentException that a
                ' column from another table causes.
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                ' row.RejectChanges puts this column, like every other, back to its Original
                ' value. For a row still in the Added state it removes the row from the table
                ' instead.
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' This is Rows.Count, so it includes rows marked with Delete until AcceptChanges runs. For
        ''' example, with 3 rows of which 1 is deleted, Count is still 3, not 2. Deleting a row that
        ''' is still in the Added state removes it outright, so Count drops immediately in that
        ''' case.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Count reads Rows.Count on each call, so a loop For i = 0 To Count - 1 that
                ' deletes Added rows sees the total shrink and skips rows. With 3 Added rows,
                ' deleting index 0 moves the next row down to index 0 while the loop moves on to
                ' 1. Looping from Count - 1 down to 0 avoids this.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default makes this the indexer, so table(0) means table.Item(0) and returns the typed
        ''' row directly. table.Rows(0) would instead return a plain DataRow that needs a cast.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) _
            As _760_093Row
            Get
                ' The index is zero-based over Rows: with Count = 3, the valid indexes are 0, 1
                ' and 2. Any other value throws IndexOutOfRangeException. A row marked deleted is
                ' still returned here, and reading bridator fields then throws
                ' DeletedRowInaccessibleException. The cast holds because NewRowFromBuilder makes
                ' every row of this table a _760_093Row.
                Return CType(Me.Rows(index), _760_093Row)
            End Get
        End Property

        ''' <summary>
        ''' Returns an empty copy of this table's schema: Clone copies columns and constraints but
        ''' no rows.
        ''' </summary>
        Public Overloads Overrides Function Clone() _
            As System.Data.DataTable
            ' The cast assumes the base Clone returns an instance of this same type. If it
            ' returned anything else, this line would throw InvalidCastException before InitVars
            ' could run.
            Dim cln As _760_093DataTable = _
                CType(MyBase.Clone(), _760_093DataTable)
            ' InitVars runs on the copy, not on Me. Any per-instance setup it performs therefore
            ' belongs to the new table and does not point back at the source table.
            cln.InitVars()
            ' The declared return type stays DataTable to match the overridden signature. Callers
            ' must cast the result to _760_093DataTable to reach Item, FindByKey and the column
            ' properties on the copy.
            Return cln
        End Function

        ''' <summary>
        ''' NewRow calls NewRowFromBuilder, so the object here is a _760_093Row and the cast in this
        ''' method cannot fail.
        ''' </summary>
        Public Function New_760_093Row( _
        ) As _760_093Row
            ' The new row gets the column defaults but stays detached. It is not counted,
            ' enumerated or found by FindByKey until Add_760_093Row puts it in the table. Set the
            ' key columns before adding it.
            Return CType(Me.NewRow(), _760_093Row)
        End Function

        ''' <summary>
        ''' Afterwards the row's RowState is Detached. It keeps its values and can be passed to
        ''' Add_760_093Row again, which puts it back in the Added state.
        ''' </summary>
        Public Sub Remove_760_093Row(ByVal row As _760_093Row)
            ' DataRowCollection.Remove takes the row out of the collection at once instead of
            ' leaving it in the Deleted state. A later adapter update therefore has no pending
            ' delete to send for it. Use the row's Delete method when the removal must be saved. A
            ' row that is not in this table makes Remove throw ArgumentException.
            Me.Rows.Remove(row)
        End Sub


        ''' <summary>
        ''' When Add succeeds, the row's RowState becomes Added, and only from then on does it show
        ''' in Count, Item, the enumerator and FindByKey. A later AcceptChanges turns Added into
        ''' Unchanged.
        ''' </summary>
        Public Sub Add_760_093Row(ByVal row As _760_093Row)
            ' The row must be detached and must belong to this table's schema. A row already in
            ' this table, or one from another table, makes Add throw ArgumentException. If a
            ' primary key is defined, a key triple that is already present throws
            ' ConstraintException, and a Nothing key part throws NoNullAllowedException. In either
            ' case the row is not added.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' DataTable itself does not implement IEnumerable. This Implements clause is what lets For
        ''' Each run over the table directly instead of over table.Rows.
        ''' </summary>
        Public Function GetEnumerator() As _
        System.Collections.IEnumerator Implements _
        System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows, so For Each yields Object items that must be cast to _760_093Row.
            ' Rows in the Deleted state are included, as with Count.
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataRowBuilder has no public constructor, so a builder reaches this method only from the
        ''' table itself. Passing it to the Friend constructor is what ties the new row to this
        ''' table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder _
            As System.Data.DataRowBuilder) As System.Data.DataRow
            ' ADO.NET calls this whenever the table builds a row, whether through NewRow, loading
            ' or importing. This override is what guarantees every row is a _760_093Row, which the
            ' casts in Item, New_760_093Row and FindByKey depend on.
            Return New _760_093Row(builder)
        End Function

        ''' <summary>
        ''' This must name the same class that NewRowFromBuilder creates. If the two differed, an
        ''' array of the declared type could not hold the rows actually built, and storing one in it
        ''' would throw ArrayTypeMismatchException.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type when it creates row arrays, for example in Select. The
            ' returned arrays can therefore be cast to arrays of _760_093Row.
            Return GetType(_760_093Row)
        End Function

        ''' <summary>
        ''' Looks up one row by bridator three-part key. For example, FindByKey("P1", "C1", "7") returns
        ''' the row whose ChiavePadre is "P1", ChiaveCustom is "C1" and Sys_NumArc is "7", or
        ''' Nothing if there is none. All three parts are strings, so a numeric archive number must
        ''' be passed in the same text form that is stored.
        ''' </summary>
        Public Overloads Function FindByKey( _
            ByVal ChiavePadre As String, _
            ByVal ChiaveCustom As String, _
            ByVal Sys_NumArc As String) _
            As _760_093Row
            ' The values go to Rows.Find positionally, so their order (ChiavePadre, ChiaveCustom,
            ' Sys_NumArc) must match the column order of the table's primary key. If the table has
            ' no primary key, Rows.Find throws MissingPrimaryKeyException. If the key has a
            ' different number of columns, it throws ArgumentException. When no row matches, Find
            ' returns Nothing and the cast passes Nothing through, so callers must test for
            ' Nothing rather than expect an exception. Matching follows the table's CaseSensitive
            ' and Locale settings, so "a" and "A" find the same row when CaseSensitive is False.
            ' Rows that were created but never added are not searched.
            Return CType((Me.Rows.Find( _
                New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc})), _
                _760_093Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
       Partial Public Class _760_093Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Friend, so rows are created only from inside this assembly. Outside code goes through
        ''' New_760_093Row, which supplies the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' VB requires MyBase.New as the first statement, so base construction finishes before
            ' dt760_093 is assigned. Until the next statement runs, the field is Nothing and typed
            ' properties such as FLAG cannot be used.
            MyBase.New(rb)
            ' MyBase.New has already attached the row to the builder's table, so Me.Table is valid
            ' here. The cast assumes that table is a _760_093DataTable, which holds when the row
            ' comes from NewRowFromBuilder.
            Me.dt760_093 = CType(Me.Table, _
                _760_093DataTable)
        End Sub

        ''' <summary>
        ''' Each access resolves the column through dt760_093.FLAGColumn, rather than through a
        ''' column held in the row. A row imported into another table is a new row built by that
        ''' table, so it gets its own dt760_093 reference and reads that table's column.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Me(column) reads the Current version of the value. On a row in the Deleted state
                ' it throws DeletedRowInaccessibleException before the helper is reached. The
                ' column name is passed with the value for the helper's use.
                Return Me.GetFieldString( _
                    Me(Me.dt760_093.FLAGColumn), _
                    Me.dt760_093.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The current value is read first and passed with the new one. Setting the field
                ' on a deleted row therefore throws in the same way as reading it.
                Me.SetField( _
                    Me(Me.dt760_093.FLAGColumn), _
                    Value, _
                    Me.dt760_093.FLAGColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
