Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_140
    Inherits DataSetBase

Partial Public Class _760_140DataTable
    Inherits DataTableBase
    Implements IEnumerable

#Region "Column Accessors"

    ''' <summary>
    ''' Every getter in this region only reads a field of the same name with a dc prefix. It does no
    ''' lookup and no check, so it costs one field read and returns Nothing if that field has not
    ''' been assigned yet.
    ''' </summary>
    Public ReadOnly Property FLAGColumn() As DataColumn
        Get
            ' DataColumn is a reference type, so this returns the table's own column object.
            ' Changing bridator ColumnName, DefaultValue or AllowDBNull through it changes that column
            ' for every row and every caller.
            Return dcFLAG
        End Get
    End Property

    ''' <summary>
    ''' Indexing a row with the column object, as in row(table.DatVarColumn), skips the string
    ''' lookup that row("DatVar") does. It also keeps working if ColumnName is later changed.
    ''' </summary>
    Public ReadOnly Property DatVarColumn() As DataColumn
        Get
            ' Rows expose this column through more than the indexer. DataRow.IsNull takes a
            ' DataColumn. The Field(Of T) extension from System.Data.DataSetExtensions takes one
            ' too: with a nullable T it returns Nothing for a null cell, while a non-nullable T
            ' throws InvalidCastException on that cell. T must match the column's DataType
            ' exactly, because Field unboxes the value and does not convert it.
            Return dcDatVar
        End Get
    End Property

    ''' <summary>
    ''' Compare columns by reference with Is, not by name. As long as dcOraVar is not reassigned,
    ''' every call returns the same object, so e.Column Is table.OraVarColumn inside a ColumnChanged
    ''' handler tells exactly whether this column was the one just written.
    ''' </summary>
    Public ReadOnly Property OraVarColumn() As DataColumn
        Get
            Return dcOraVar
        End Get
    End Property

    ''' <summary>
    ''' A DataColumn belongs to one DataTable. Using it to index a row of another table, even one
    ''' with an identical schema, raises ArgumentException, so take the column from the table that
    ''' owns the row.
    ''' </summary>
    Public ReadOnly Property FlagEditColumn() As DataColumn
        Get
            ' Adding this object to another table's Columns collection raises ArgumentException,
            ' because it already belongs to this table. To reproduce the schema elsewhere, clone
            ' the table or build new DataColumn objects rather than reuse the one returned here.
            Return dcFlagEdit
        End Get
    End Property

    ''' <summary>
    ''' There is no setter, so callers cannot swap the column through this property. Any other
    ''' column a caller needs must come from bridator own getter.
    ''' </summary>
    Public ReadOnly Property ChiavePadreColumn() As DataColumn
        Get
            ' Setting DefaultValue on the returned column affects only rows created afterwards,
            ' for example through NewRow. Rows already in the table keep what they hold, so a
            ' default of 0 set after loading leaves earlier null cells null.
            Return dcChiavePadre
        End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
        Get
            ' Setting AllowDBNull to False on this column fails with a DataException if any
            ' existing row already holds DBNull in it. Once it is set, later writes of
            ' DBNull.Value are refused with NoNullAllowedException.
            Return dcChiaveCustom
        End Get
    End Property

    Public ReadOnly Property Calc_PNColumn() As DataColumn
        Get
            Return dcCalc_PN
        End Get
    End Property

    Public ReadOnly Property PN1DivManColumn() As DataColumn
        Get
            ' Setting Expression on a returned column turns it into a computed column whose cells
            ' can no longer be assigned, and writing to it then throws. Because the object is
            ' shared, that change would break every caller that writes through this getter.
            Return dcPN1DivMan
        End Get
    End Property

    Public ReadOnly Property PN1DivColumn() As DataColumn
        Get
            Return dcPN1Div
        End Get
    End Property

    Public ReadOnly Property PN1LeggeManColumn() As DataColumn
        Get
            Return dcPN1LeggeMan
        End Get
    End Property

    Public ReadOnly Property PN1LeggeColumn() As DataColumn
        Get
            Return dcPN1Legge
        End Get
    End Property

    Public ReadOnly Property PN1LibColumn() As DataColumn
        Get
            Return dcPN1Lib
        End Get
    End Property

    Public ReadOnly Property PN1Column() As DataColumn
        Get
            ' To total this column, pass an aggregate string built from its ColumnName, such as
            ' Sum(...), to DataTable.Compute. Sum skips null cells, so rows holding 100, DBNull
            ' and 50 give 150. When no row matches, the result is DBNull.Value, which needs the
            ' same null test before conversion.
            Return dcPN1
        End Get
    End Property

    Public ReadOnly Property PN2Column() As DataColumn
        Get
            Return dcPN2
        End Get
    End Property

    Public ReadOnly Property PN3Column() As DataColumn
        Get
            Return dcPN3
        End Get
    End Property

    Public ReadOnly Property PN4Column() As DataColumn
        Get
            Return dcPN4
        End Get
    End Property

    Public ReadOnly Property PN5_AltriCreColumn() As DataColumn
        Get
            Return dcPN5_AltriCre
        End Get
    End Property

    Public ReadOnly Property PN5Column() As DataColumn
        Get
            Return dcPN5
        End Get
    End Property

    Public ReadOnly Property PN6TotAltriColumn() As DataColumn
        Get
            Return dcPN6TotAltri
        End Get
    End Property

    Public ReadOnly Property PN6QuoAltriColumn() As DataColumn
        Get
            Return dcPN6QuoAltri
        End Get
    End Property

    Public ReadOnly Property PN6AltreImpColumn() As DataColumn
        Get
            Return dcPN6AltreImp
        End Get
    End Property

    Public ReadOnly Property PN6QuoAltreImpColumn() As DataColumn
        Get
            Return dcPN6QuoAltreImp
        End Get
    End Property

    Public ReadOnly Property PN6c1Column() As DataColumn
        Get
            ' The column's Ordinal is its index in the row's ItemArray, so
            ' ItemArray(table.PN6c1Column.Ordinal) reads the same cell as indexing the row with
            ' this column. SetOrdinal moves the column and changes that index, so never keep the
            ' number across such a call.
            Return dcPN6c1
        End Get
    End Property

    Public ReadOnly Property PN6c2Column() As DataColumn
        Get
            Return dcPN6c2
        End Get
    End Property

    Public ReadOnly Property PN6c3Column() As DataColumn
        Get
            Return dcPN6c3
        End Get
    End Property

    Public ReadOnly Property PN6c4Column() As DataColumn
        Get
            Return dcPN6c4
        End Get
    End Property

    Public ReadOnly Property PN7TotAltriColumn() As DataColumn
        Get
            Return dcPN7TotAltri
        End Get
    End Property

    Public ReadOnly Property PN7QuoAltriColumn() As DataColumn
        Get
            Return dcPN7QuoAltri
        End Get
    End Property

    Public ReadOnly Property PN7c1Column() As DataColumn
        Get
            Return dcPN7c1
        End Get
    End Property

    Public ReadOnly Property PN7c2Column() As DataColumn
        Get
            Return dcPN7c2
        End Get
    End Property

    Public ReadOnly Property PN7_QuotaAbrColumn() As DataColumn
        Get
            ' In a DataTable.Select filter built from this column's ColumnName, the name may be
            ' written bare or in square brackets. Brackets are needed only when a name holds
            ' spaces or symbols. Numeric literals in these expressions take a dot as the decimal
            ' separator whatever the current culture, so write 0.5, not 0,5.
            Return dcPN7_QuotaAbr
        End Get
    End Property

    Public ReadOnly Property PN7_AbruzzoColumn() As DataColumn
        Get
            Return dcPN7_Abruzzo
        End Get
    End Property

    Public ReadOnly Property PN8AltreRitColumn() As DataColumn
        Get
            Return dcPN8AltreRit
        End Get
    End Property

    Public ReadOnly Property PN8Column() As DataColumn
        Get
            Return dcPN8
        End Get
    End Property

    Public ReadOnly Property PN9c1Column() As DataColumn
        Get
            Return dcPN9c1
        End Get
    End Property

    Public ReadOnly Property PN9c2Column() As DataColumn
        Get
            Return dcPN9c2
        End Get
    End Property

    Public ReadOnly Property PN9c3Column() As DataColumn
        Get
            Return dcPN9c3
        End Get
    End Property

    Public ReadOnly Property PN10AceColumn() As DataColumn
        Get
            ' SetColumnError with this column and a message marks just this cell of the row.
            ' HasErrors then turns True on the row and on the table, GetColumnError reads the
            ' message back, and ClearErrors removes every error on the row at once.
            Return dcPN10Ace
        End Get
    End Property

    Public ReadOnly Property PN10TrustColumn() As DataColumn
        Get
            Return dcPN10Trust
        End Get
    End Property

    Public ReadOnly Property PN10StartUpColumn() As DataColumn
        Get
            Return dcPN10StartUp
        End Get
    End Property

    Public ReadOnly Property PN10StartUpResColumn() As DataColumn
        Get
            Return dcPN10StartUpRes
        End Get
    End Property

    Public ReadOnly Property PN10PlusDetColumn() As DataColumn
        Get
            Return dcPN10PlusDet
        End Get
    End Property

    Public ReadOnly Property PN10CampioneItaColumn() As DataColumn
        Get
            Return dcPN10CampioneIta
        End Get
    End Property

    Public ReadOnly Property PN10ZESColumn() As DataColumn
        Get
            ' table.Columns with a name is another way to reach a column, but it returns Nothing
            ' for an unknown name instead of throwing. This getter needs no name lookup, though it
            ' still returns Nothing if dcPN10ZES was never assigned.
            Return dcPN10ZES
        End Get
    End Property

    Public ReadOnly Property PN10RecACEInnColumn() As DataColumn
        Get
            Return dcPN10RecACEInn
        End Get
    End Property

    Public ReadOnly Property PN11DaUnicoColumn() As DataColumn
        Get
            Return dcPN11DaUnico
        End Get
    End Property

    Public ReadOnly Property PN11DaRVColumn() As DataColumn
        Get
            Return dcPN11DaRV
        End Get
    End Property

    Public ReadOnly Property PN11Column() As DataColumn
        Get
            ' Writing a cell through this column raises the table's ColumnChanging event and then
            ' ColumnChanged, each carrying this same column object. A handler that writes the cell
            ' again re-enters both events, so such a handler must guard against recursion.
            Return dcPN11
        End Get
    End Property

    Public ReadOnly Property PN12Column() As DataColumn
        Get
            Return dcPN12
        End Get
    End Property

    Public ReadOnly Property PN13Column() As DataColumn
        Get
            Return dcPN13
        End Get
    End Property

    Public ReadOnly Property PN14Column() As DataColumn
        Get
            Return dcPN14
        End Get
    End Property

    Public ReadOnly Property ImpSosRQColumn() As DataColumn
        Get
            ' Between BeginEdit and EndEdit, a write through this column is held as the Proposed
            ' version. Plain indexing reads that proposed value, while indexing with
            ' DataRowVersion.Current still gives the previous one until EndEdit, and CancelEdit
            ' discards the write.
            Return dcImpSosRQ
        End Get
    End Property

    Public ReadOnly Property CreIresRQColumn() As DataColumn
        Get
            Return dcCreIresRQ
        End Get
    End Property

    Public ReadOnly Property EccIresRQColumn() As DataColumn
        Get
            Return dcEccIresRQ
        End Get
    End Property

    ''' <summary>
    ''' DataTable.Compute and Select take expression strings, not column objects. Build those
    ''' expressions from this column's ColumnName so they follow any rename, rather than repeating
    ''' the name as a literal.
    ''' </summary>
    Public ReadOnly Property TotCred_IVColumn() As DataColumn
        Get
            Return dcTotCred_IV
        End Get
    End Property

    Public ReadOnly Property TotRed_VColumn() As DataColumn
        Get
            Return dcTotRed_V
        End Get
    End Property

    Public ReadOnly Property TotImp_VColumn() As DataColumn
        Get
            Return dcTotImp_V
        End Get
    End Property

    Public ReadOnly Property TotNaz_VIColumn() As DataColumn
        Get
            Return dcTotNaz_VI
        End Get
    End Property

    Public ReadOnly Property TotEst_VIColumn() As DataColumn
        Get
            Return dcTotEst_VI
        End Get
    End Property

    Public ReadOnly Property PN31c1Column() As DataColumn
        Get
            Return dcPN31c1
        End Get
    End Property

    Public ReadOnly Property PN31c2Column() As DataColumn
        Get
            Return dcPN31c2
        End Get
    End Property

    Public ReadOnly Property PN31c3Column() As DataColumn
        Get
            Return dcPN31c3
        End Get
    End Property

    Public ReadOnly Property PN31c4Column() As DataColumn
        Get
            Return dcPN31c4
        End Get
    End Property

    ''' <summary>
    ''' Indexing a row returns Object. A cell with no value yields DBNull.Value, not zero, and CDec
    ''' or Convert.ToDecimal on DBNull.Value throws InvalidCastException. Test row.IsNull with this
    ''' column before converting.
    ''' </summary>
    Public ReadOnly Property NumMod_IVColumn() As DataColumn
        Get
            Return dcNumMod_IV
        End Get
    End Property

    Public ReadOnly Property NumMod_VColumn() As DataColumn
        Get
            ' Caption falls back to ColumnName when it was never set, so a grid bound to the table
            ' shows the name as header. Changing Caption on this column alters only display, never
            ' the name used in Select, Compute or Sort strings.
            Return dcNumMod_V
        End Get
    End Property

    Public ReadOnly Property NumMod_VIColumn() As DataColumn
        Get
            Return dcNumMod_VI
        End Get
    End Property

    Public ReadOnly Property NumMod_VIIColumn() As DataColumn
        Get
            Return dcNumMod_VII
        End Get
    End Property

    Public ReadOnly Property PN1_S_daRF63Column() As DataColumn
        Get
            Return dcPN1_S_daRF63
        End Get
    End Property

    Public ReadOnly Property PN1_S_daRF66Column() As DataColumn
        Get
            Return dcPN1_S_daRF66
        End Get
    End Property

    Public ReadOnly Property PN1_S_daRN1Column() As DataColumn
        Get
            Return dcPN1_S_daRN1
        End Get
    End Property

    Public ReadOnly Property PN1_S_daRN6Column() As DataColumn
        Get
            Return dcPN1_S_daRN6
        End Get
    End Property

    Public ReadOnly Property PN2_S_daRF63Column() As DataColumn
        Get
            Return dcPN2_S_daRF63
        End Get
    End Property

    Public ReadOnly Property PN3daRFColumn() As DataColumn
        Get
            ' AcceptChanges makes the current value in this column the Original version, and
            ' GetChanges returns only Added, Modified or Deleted rows. A later RejectChanges
            ' therefore restores the value as of the last AcceptChanges, not the value first
            ' loaded.
            Return dcPN3daRF
        End Get
    End Property

    Public ReadOnly Property PN3daRSColumn() As DataColumn
        Get
            Return dcPN3daRS
        End Get
    End Property

    Public ReadOnly Property PN3FlagColumn() As DataColumn
        Get
            Return dcPN3Flag
        End Get
    End Property

    Public ReadOnly Property PN3PerdLimColumn() As DataColumn
        Get
            Return dcPN3PerdLim
        End Get
    End Property

    Public ReadOnly Property PN3PerdPienaColumn() As DataColumn
        Get
            Return dcPN3PerdPiena
        End Get
    End Property

    Public ReadOnly Property PN4StartUpColumn() As DataColumn
        Get
            Return dcPN4StartUp
        End Get
    End Property

    Public ReadOnly Property PN4ACEColumn() As DataColumn
        Get
            Return dcPN4ACE
        End Get
    End Property

    Public ReadOnly Property PN4TerzoSettoreColumn() As DataColumn
        Get
            Return dcPN4TerzoSettore
        End Get
    End Property

    Public ReadOnly Property PN4DiCuiColumn() As DataColumn
        Get
            Return dcPN4DiCui
        End Get
    End Property

    Public ReadOnly Property PN5_S_daCE26Column() As DataColumn
        Get
            Return dcPN5_S_daCE26
        End Get
    End Property

    Public ReadOnly Property PN5_S_daRSColumn() As DataColumn
        Get
            Return dcPN5_S_daRS
        End Get
    End Property

    Public ReadOnly Property PN5_S_daRFColumn() As DataColumn
        Get
            Return dcPN5_S_daRF
        End Get
    End Property

    Public ReadOnly Property PN6_S_daRFColumn() As DataColumn
        Get
            Return dcPN6_S_daRF
        End Get
    End Property

    Public ReadOnly Property PN6_S_QuoRFColumn() As DataColumn
        Get
            ' No getter links PN6_S_daRF and PN6_S_QuoRF. Each returns its own field, so writing
            ' one leaves the other as it was, and any value meant to follow from the other must be
            ' computed and written by the caller.
            Return dcPN6_S_QuoRF
        End Get
    End Property

    Public ReadOnly Property PN6_S_daRF68c8Column() As DataColumn
        Get
            Return dcPN6_S_daRF68c8
        End Get
    End Property

    Public ReadOnly Property PN6_S_QuoRF68c8Column() As DataColumn
        Get
            Return dcPN6_S_QuoRF68c8
        End Get
    End Property

    Public ReadOnly Property PN7_S_daRFColumn() As DataColumn
        Get
            Return dcPN7_S_daRF
        End Get
    End Property

    Public ReadOnly Property PN7_S_QuoRFColumn() As DataColumn
        Get
            Return dcPN7_S_QuoRF
        End Get
    End Property

    Public ReadOnly Property PN8_S_daRF68Column() As DataColumn
        Get
            Return dcPN8_S_daRF68
        End Get
    End Property

    Public ReadOnly Property PN8_S_daRFColumn() As DataColumn
        Get
            Return dcPN8_S_daRF
        End Get
    End Property

    Public ReadOnly Property PN8_S_daRS108Column() As DataColumn
        Get
            Return dcPN8_S_daRS108
        End Get
    End Property

    Public ReadOnly Property PN9_S_daRK17Column() As DataColumn
        Get
            Return dcPN9_S_daRK17
        End Get
    End Property

    Public ReadOnly Property PN9_S_daRKColumn() As DataColumn
        Get
            Return dcPN9_S_daRK
        End Get
    End Property

    Public ReadOnly Property PN9_S_ImpVersColumn() As DataColumn
        Get
            Return dcPN9_S_ImpVers
        End Get
    End Property

    Public ReadOnly Property PN9_S_daRFColumn() As DataColumn
        Get
            Return dcPN9_S_daRF
        End Get
    End Property

    Public ReadOnly Property PN9_S_QuoRK17Column() As DataColumn
        Get
            Return dcPN9_S_QuoRK17
        End Get
    End Property

    Public ReadOnly Property PN9_S_QuoRKColumn() As DataColumn
        Get
            Return dcPN9_S_QuoRK
        End Get
    End Property

    Public ReadOnly Property PN9_S_QuoRFColumn() As DataColumn
        Get
            Return dcPN9_S_QuoRF
        End Get
    End Property

    Public ReadOnly Property PN9_S_QuoImpVersColumn() As DataColumn
        Get
            ' Delete does not clear cells, but reading this column afterwards through the default
            ' version throws DeletedRowInaccessibleException. Until AcceptChanges removes the row,
            ' only the Original version of the cell can still be read.
            Return dcPN9_S_QuoImpVers
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRA_DomColumn() As DataColumn
        Get
            Return dcPN1_E_daRA_Dom
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRA_AgrColumn() As DataColumn
        Get
            Return dcPN1_E_daRA_Agr
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRA_TotColumn() As DataColumn
        Get
            Return dcPN1_E_daRA_Tot
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRBColumn() As DataColumn
        Get
            Return dcPN1_E_daRB
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRCColumn() As DataColumn
        Get
            Return dcPN1_E_daRC
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRDColumn() As DataColumn
        Get
            Return dcPN1_E_daRD
        End Get
    End Property

    Public ReadOnly Property PN1_E_daREColumn() As DataColumn
        Get
            Return dcPN1_E_daRE
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRFColumn() As DataColumn
        Get
            Return dcPN1_E_daRF
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRGColumn() As DataColumn
        Get
            Return dcPN1_E_daRG
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRHColumn() As DataColumn
        Get
            Return dcPN1_E_daRH
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRL_IColumn() As DataColumn
        Get
            Return dcPN1_E_daRL_I
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRL_IIColumn() As DataColumn
        Get
            Return dcPN1_E_daRL_II
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRT36Column() As DataColumn
        Get
            Return dcPN1_E_daRT36
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRT87Column() As DataColumn
        Get
            Return dcPN1_E_daRT87
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRHPartColumn() As DataColumn
        Get
            Return dcPN1_E_daRHPart
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRN13Column() As DataColumn
        Get
            Return dcPN1_E_daRN13
        End Get
    End Property

    ''' <summary>
    ''' DataView sorts by name, not by column object, so build its Sort string from this column's
    ''' ColumnName, adding DESC to put larger values first. After a rename, a literal name in that
    ''' string no longer matches and the view throws.
    ''' </summary>
    Public ReadOnly Property PN1_E_RimbColumn() As DataColumn
        Get
            Return dcPN1_E_Rimb
        End Get
    End Property

    Public ReadOnly Property PN1_E_StartUpColumn() As DataColumn
        Get
            Return dcPN1_E_StartUp
        End Get
    End Property

    Public ReadOnly Property PN1_E_ACEColumn() As DataColumn
        Get
            Return dcPN1_E_ACE
        End Get
    End Property

    Public ReadOnly Property PN2_E_daRS31Column() As DataColumn
        Get
            Return dcPN2_E_daRS31
        End Get
    End Property

    Public ReadOnly Property PN2_E_TerzoSettoreColumn() As DataColumn
        Get
            Return dcPN2_E_TerzoSettore
        End Get
    End Property

    Public ReadOnly Property PN5_E_daRFColumn() As DataColumn
        Get
            Return dcPN5_E_daRF
        End Get
    End Property

    Public ReadOnly Property PN5_E_daRGColumn() As DataColumn
        Get
            Return dcPN5_E_daRG
        End Get
    End Property

    Public ReadOnly Property PN5_E_daRLColumn() As DataColumn
        Get
            Return dcPN5_E_daRL
        End Get
    End Property

    Public ReadOnly Property PN5_E_daS_FColumn() As DataColumn
        Get
            Return dcPN5_E_daS_F
        End Get
    End Property

    Public ReadOnly Property PN5_E_daS_GColumn() As DataColumn
        Get
            Return dcPN5_E_daS_G
        End Get
    End Property

    Public ReadOnly Property PN5_E_daCEColumn() As DataColumn
        Get
            Return dcPN5_E_daCE
        End Get
    End Property

    Public ReadOnly Property PN6_E_daRFColumn() As DataColumn
        Get
            Return dcPN6_E_daRF
        End Get
    End Property

    Public ReadOnly Property PN6_E_daRGColumn() As DataColumn
        Get
            Return dcPN6_E_daRG
        End Get
    End Property

    Public ReadOnly Property PN6_E_daRLColumn() As DataColumn
        Get
            Return dcPN6_E_daRL
        End Get
    End Property

    Public ReadOnly Property PN6_E_daRHColumn() As DataColumn
        Get
            Return dcPN6_E_daRH
        End Get
    End Property

    Public ReadOnly Property PN6_E_AltriFondiColumn() As DataColumn
        Get
            Return dcPN6_E_AltriFondi
        End Get
    End Property

    Public ReadOnly Property PN6_E_QuoRFColumn() As DataColumn
        Get
            ' Merge matches columns by ColumnName, not by these objects. Rows merged from another
            ' DataSet fill this column only when the names match; otherwise MissingSchemaAction
            ' decides whether a new column is added or the values are dropped.
            Return dcPN6_E_QuoRF
        End Get
    End Property

    Public ReadOnly Property PN6_E_QuoRGColumn() As DataColumn
        Get
            Return dcPN6_E_QuoRG
        End Get
    End Property

    Public ReadOnly Property PN6_E_QuoRLColumn() As DataColumn
        Get
            Return dcPN6_E_QuoRL
        End Get
    End Property

    Public ReadOnly Property PN6_E_QuoRHColumn() As DataColumn
        Get
            Return dcPN6_E_QuoRH
        End Get
    End Property

    Public ReadOnly Property PN6_E_QuoAltriFColumn() As DataColumn
        Get
            Return dcPN6_E_QuoAltriF
        End Get
    End Property

    Public ReadOnly Property PN6_E_daRF66c7Column() As DataColumn
        Get
            Return dcPN6_E_daRF66c7
        End Get
    End Property

    Public ReadOnly Property PN6_E_daRG34c7Column() As DataColumn
        Get
            Return dcPN6_E_daRG34c7
        End Get
    End Property

    Public ReadOnly Property PN6_E_daRL4c9Column() As DataColumn
        Get
            Return dcPN6_E_daRL4c9
        End Get
    End Property

    Public ReadOnly Property PN6_E_daRH23c1Column() As DataColumn
        Get
            Return dcPN6_E_daRH23c1
        End Get
    End Property

    Public ReadOnly Property PN6_E_AltriFondic3Column() As DataColumn
        Get
            Return dcPN6_E_AltriFondic3
        End Get
    End Property

    Public ReadOnly Property PN6_E_QuoRF66c7Column() As DataColumn
        Get
            Return dcPN6_E_QuoRF66c7
        End Get
    End Property

    Public ReadOnly Property PN6_E_QuoRG34c7Column() As DataColumn
        Get
            Return dcPN6_E_QuoRG34c7
        End Get
    End Property

    Public ReadOnly Property PN6_E_QuoRL4c9Column() As DataColumn
        Get
            Return dcPN6_E_QuoRL4c9
        End Get
    End Property

    Public ReadOnly Property PN6_E_QuoRH23c1Column() As DataColumn
        Get
            Return dcPN6_E_QuoRH23c1
        End Get
    End Property

    Public ReadOnly Property PN6_E_QuoAltriFc4Column() As DataColumn
        Get
            Return dcPN6_E_QuoAltriFc4
        End Get
    End Property

    Public ReadOnly Property PN7_E_daRFColumn() As DataColumn
        Get
            Return dcPN7_E_daRF
        End Get
    End Property

    Public ReadOnly Property PN7_E_daRGColumn() As DataColumn
        Get
            Return dcPN7_E_daRG
        End Get
    End Property

    Public ReadOnly Property PN7_E_daRLColumn() As DataColumn
        Get
            Return dcPN7_E_daRL
        End Get
    End Property

    Public ReadOnly Property PN7_E_daRHColumn() As DataColumn
        Get
            Return dcPN7_E_daRH
        End Get
    End Property

    Public ReadOnly Property PN7_E_QuoRFColumn() As DataColumn
        Get
            Return dcPN7_E_QuoRF
        End Get
    End Property

    Public ReadOnly Property PN7_E_QuoRGColumn() As DataColumn
        Get
            Return dcPN7_E_QuoRG
        End Get
    End Property

    Public ReadOnly Property PN7_E_QuoRLColumn() As DataColumn
        Get
            Return dcPN7_E_QuoRL
        End Get
    End Property

    Public ReadOnly Property PN7_E_QuoRHColumn() As DataColumn
        Get
            Return dcPN7_E_QuoRH
        End Get
    End Property

    Public ReadOnly Property PN8_E_daRCColumn() As DataColumn
        Get
            Return dcPN8_E_daRC
        End Get
    End Property

    Public ReadOnly Property PN8_E_daRDColumn() As DataColumn
        Get
            Return dcPN8_E_daRD
        End Get
    End Property

    Public ReadOnly Property PN8_E_daREColumn() As DataColumn
        Get
            Return dcPN8_E_daRE
        End Get
    End Property

    Public ReadOnly Property PN8_E_daRFColumn() As DataColumn
        Get
            ' A value whose type differs from the column's DataType is converted on assignment.
            ' One that cannot be converted, such as non-numeric text written to a numeric column,
            ' raises ArgumentException and leaves the cell as it was.
            Return dcPN8_E_daRF
        End Get
    End Property

    Public ReadOnly Property PN8_E_daRGColumn() As DataColumn
        Get
            Return dcPN8_E_daRG
        End Get
    End Property

    Public ReadOnly Property PN8_E_daRHColumn() As DataColumn
        Get
            Return dcPN8_E_daRH
        End Get
    End Property

    Public ReadOnly Property PN8_E_daRL_IColumn() As DataColumn
        Get
            Return dcPN8_E_daRL_I
        End Get
    End Property

    Public ReadOnly Property PN8_E_daRL_IIColumn() As DataColumn
        Get
            Return dcPN8_E_daRL_II
        End Get
    End Property

    Public ReadOnly Property PN8_E_daRSColumn() As DataColumn
        Get
            Return dcPN8_E_daRS
        End Get
    End Property

    Public ReadOnly Property PN8_E_daRTColumn() As DataColumn
        Get
            Return dcPN8_E_daRT
        End Get
    End Property

    Public ReadOnly Property PN9_E_daRHColumn() As DataColumn
        Get
            Return dcPN9_E_daRH
        End Get
    End Property

    Public ReadOnly Property PN9_E_daRFColumn() As DataColumn
        Get
            Return dcPN9_E_daRF
        End Get
    End Property

    Public ReadOnly Property PN9_E_daRGColumn() As DataColumn
        Get
            Return dcPN9_E_daRG
        End Get
    End Property

    Public ReadOnly Property PN9_E_daRLColumn() As DataColumn
        Get
            Return dcPN9_E_daRL
        End Get
    End Property

    Public ReadOnly Property PN9_E_AltriImpColumn() As DataColumn
        Get
            Return dcPN9_E_AltriImp
        End Get
    End Property

    Public ReadOnly Property PN9_E_QuoRHColumn() As DataColumn
        Get
            ' DataRelation and ForeignKeyConstraint take DataColumn objects, so a relation or
            ' constraint built from getters such as this one keeps pointing at the same column
            ' after a rename. A relation built from name strings has to look each column up again.
            Return dcPN9_E_QuoRH
        End Get
    End Property

    Public ReadOnly Property PN9_E_QuoRFColumn() As DataColumn
        Get
            Return dcPN9_E_QuoRF
        End Get
    End Property

    Public ReadOnly Property PN9_E_QuoRGColumn() As DataColumn
        Get
            Return dcPN9_E_QuoRG
        End Get
    End Property

    Public ReadOnly Property PN9_E_QuoRLColumn() As DataColumn
        Get
            Return dcPN9_E_QuoRL
        End Get
    End Property

    Public ReadOnly Property PN9_E_QuoAltriImpColumn() As DataColumn
        Get
            Return dcPN9_E_QuoAltriImp
        End Get
    End Property

    Public ReadOnly Property PN10_E_daRFColumn() As DataColumn
        Get
            Return dcPN10_E_daRF
        End Get
    End Property

    Public ReadOnly Property PN10_E_daRGColumn() As DataColumn
        Get
            Return dcPN10_E_daRG
        End Get
    End Property

    Public ReadOnly Property PN10_E_daRLColumn() As DataColumn
        Get
            Return dcPN10_E_daRL
        End Get
    End Property

    Public ReadOnly Property PN10_E_daRHColumn() As DataColumn
        Get
            Return dcPN10_E_daRH
        End Get
    End Property

    Public ReadOnly Property PN10_E_daRXColumn() As DataColumn
        Get
            Return dcPN10_E_daRX
        End Get
    End Property

    Public ReadOnly Property PN10_E_AltreEccColumn() As DataColumn
        Get
            ' Removing this column from the table's Columns collection sets its Table property to
            ' Nothing while dcPN10_E_AltreEcc still holds it. The getter would then keep returning
            ' a column that no row of this table accepts.
            Return dcPN10_E_AltreEcc
        End Get
    End Property

    ''' <summary>
    ''' From here the getters carry an _Ires suffix, and most repeat a name that appears earlier
    ''' without it. Each one returns bridator own field, and nothing here copies a value from one column
    ''' of such a pair to the other. Code that must keep both in step has to write each column
    ''' itself.
    ''' </summary>
    Public ReadOnly Property PN1_S_daRF63_IresColumn() As DataColumn
        Get
            Return dcPN1_S_daRF63_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_S_daRF66_IresColumn() As DataColumn
        Get
            Return dcPN1_S_daRF66_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_S_daRN1_IresColumn() As DataColumn
        Get
            Return dcPN1_S_daRN1_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_S_daRN6_IresColumn() As DataColumn
        Get
            Return dcPN1_S_daRN6_Ires
        End Get
    End Property

    Public ReadOnly Property PN1DivMan_IresColumn() As DataColumn
        Get
            Return dcPN1DivMan_Ires
        End Get
    End Property

    Public ReadOnly Property PN1Div_IresColumn() As DataColumn
        Get
            Return dcPN1Div_Ires
        End Get
    End Property

    Public ReadOnly Property PN1LeggeMan_IresColumn() As DataColumn
        Get
            Return dcPN1LeggeMan_Ires
        End Get
    End Property

    Public ReadOnly Property PN1Legge_IresColumn() As DataColumn
        Get
            Return dcPN1Legge_Ires
        End Get
    End Property

    Public ReadOnly Property PN1Lib_IresColumn() As DataColumn
        Get
            Return dcPN1Lib_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_IresColumn() As DataColumn
        Get
            ' A DataTable and its rows do not support concurrent writes. Two threads updating
            ' PN1_IresColumn and PN1Column on the same table need a lock around both writes, or a
            ' reader may see one cell updated and the other not yet.
            Return dcPN1_Ires
        End Get
    End Property

    Public ReadOnly Property PN2_S_daRF63_IresColumn() As DataColumn
        Get
            Return dcPN2_S_daRF63_Ires
        End Get
    End Property

    Public ReadOnly Property PN2_IresColumn() As DataColumn
        Get
            Return dcPN2_Ires
        End Get
    End Property

    Public ReadOnly Property PN3daRF_IresColumn() As DataColumn
        Get
            Return dcPN3daRF_Ires
        End Get
    End Property

    Public ReadOnly Property PN3daRS_IresColumn() As DataColumn
        Get
            Return dcPN3daRS_Ires
        End Get
    End Property

    Public ReadOnly Property PN3Flag_IresColumn() As DataColumn
        Get
            Return dcPN3Flag_Ires
        End Get
    End Property

    Public ReadOnly Property PN3_IresColumn() As DataColumn
        Get
            Return dcPN3_Ires
        End Get
    End Property

    Public ReadOnly Property PN3PerdLim_IresColumn() As DataColumn
        Get
            Return dcPN3PerdLim_Ires
        End Get
    End Property

    Public ReadOnly Property PN3PerdPiena_IresColumn() As DataColumn
        Get
            Return dcPN3PerdPiena_Ires
        End Get
    End Property

    Public ReadOnly Property PN4StartUp_IresColumn() As DataColumn
        Get
            Return dcPN4StartUp_Ires
        End Get
    End Property

    Public ReadOnly Property PN4ACE_IresColumn() As DataColumn
        Get
            Return dcPN4ACE_Ires
        End Get
    End Property

    Public ReadOnly Property PN4TerzoSettore_IresColumn() As DataColumn
        Get
            Return dcPN4TerzoSettore_Ires
        End Get
    End Property

    Public ReadOnly Property PN4DiCui_IresColumn() As DataColumn
        Get
            Return dcPN4DiCui_Ires
        End Get
    End Property

    Public ReadOnly Property PN4_IresColumn() As DataColumn
        Get
            Return dcPN4_Ires
        End Get
    End Property

    ''' <summary>
    ''' Not every unsuffixed getter has a suffixed counterpart, and the shared stems are not always
    ''' identical. Look each name up here rather than deriving it by adding or removing the suffix.
    ''' </summary>
    Public ReadOnly Property PN1_E_daRA_IresColumn() As DataColumn
        Get
            ' A single PN1_E_daRA_Ires column stands beside three unsuffixed ones, PN1_E_daRA_Dom,
            ' PN1_E_daRA_Agr and PN1_E_daRA_Tot. Nothing here says which of them, if any, it
            ' mirrors.
            Return dcPN1_E_daRA_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRB_IresColumn() As DataColumn
        Get
            Return dcPN1_E_daRB_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRC_IresColumn() As DataColumn
        Get
            Return dcPN1_E_daRC_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRD_IresColumn() As DataColumn
        Get
            Return dcPN1_E_daRD_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRE_IresColumn() As DataColumn
        Get
            Return dcPN1_E_daRE_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRF_IresColumn() As DataColumn
        Get
            Return dcPN1_E_daRF_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRG_IresColumn() As DataColumn
        Get
            Return dcPN1_E_daRG_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRH_IresColumn() As DataColumn
        Get
            Return dcPN1_E_daRH_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRL_I_IresColumn() As DataColumn
        Get
            Return dcPN1_E_daRL_I_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRL_II_IresColumn() As DataColumn
        Get
            Return dcPN1_E_daRL_II_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRT36_IresColumn() As DataColumn
        Get
            Return dcPN1_E_daRT36_Ires
        End Get
    End Property

    ''' <summary>
    ''' The suffixed list has daRT36 and daRT43, but the unsuffixed list has daRT36 and daRT87. Code
    ''' that pairs columns by stripping the suffix finds no partner for this one.
    ''' </summary>
    Public ReadOnly Property PN1_E_daRT43_IresColumn() As DataColumn
        Get
            Return dcPN1_E_daRT43_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRHPart_IresColumn() As DataColumn
        Get
            Return dcPN1_E_daRHPart_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_E_daRN13_IresColumn() As DataColumn
        Get
            Return dcPN1_E_daRN13_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_E_Rimb_IresColumn() As DataColumn
        Get
            Return dcPN1_E_Rimb_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_E_StartUp_IresColumn() As DataColumn
        Get
            Return dcPN1_E_StartUp_Ires
        End Get
    End Property

    Public ReadOnly Property PN1_E_ACE_IresColumn() As DataColumn
        Get
            Return dcPN1_E_ACE_Ires
        End Get
    End Property

    ''' <summary>
    ''' The suffixed stem here is daRS32, while the unsuffixed getter is PN2_E_daRS31Column. The
    ''' numbers differ, so these two do not pair up by name.
    ''' </summary>
    Public ReadOnly Property PN2_E_daRS32_IresColumn() As DataColumn
        Get
            Return dcPN2_E_daRS32_Ires
        End Get
    End Property

    ''' <summary>
    ''' This getter ends in _I, not _Ires, even though its unsuffixed neighbour is
    ''' PN2_E_TerzoSettoreColumn. A name built by appending _Ires matches nothing in this table.
    ''' </summary>
    Public ReadOnly Property PN2_E_TerzoSettore_IColumn() As DataColumn
        Get
            Return dcPN2_E_TerzoSettore_I
        End Get
    End Property

    ''' <summary>
    ''' PN3daRSPiena carries no suffix yet is declared among the _Ires getters, just before its own
    ''' _Ires partner. An unsuffixed column may therefore appear anywhere in this region, so search
    ''' by name, not by position.
    ''' </summary>
    Public ReadOnly Property PN3daRSPienaColumn() As DataColumn
        Get
            Return dcPN3daRSPiena
        End Get
    End Property

    Public ReadOnly Property PN3daRSPiena_IresColumn() As DataColumn
        Get
            Return dcPN3daRSPiena_Ires
        End Get
    End Property

    ''' <summary>
    ''' Like every column in this table, it is read and written only through a row. The getter gives
    ''' no value of bridator own and no default.
    ''' </summary>
    Public ReadOnly Property ForzaDatiColumn() As DataColumn
        Get
            Return dcForzaDati
        End Get
    End Property

    Public ReadOnly Property S_EccRipColumn() As DataColumn
        Get
            Return dcS_EccRip
        End Get
    End Property

    ''' <summary>
    ''' The S_EccIres getters hold Ires inside the name rather than as the _Ires suffix, and this
    ''' table has no S_Ecc_c1 or S_Ecc_c2 getter to pair them with.
    ''' </summary>
    Public ReadOnly Property S_EccIres_c1Column() As DataColumn
        Get
            Return dcS_EccIres_c1
        End Get
    End Property

    Public ReadOnly Property S_EccIresColumn() As DataColumn
        Get
            Return dcS_EccIres
        End Get
    End Property

    Public ReadOnly Property S_EccIres_c2Column() As DataColumn
        Get
            Return dcS_EccIres_c2
        End Get
    End Property

    Public ReadOnly Property PN6_S_daRH18Column() As DataColumn
        Get
            Return dcPN6_S_daRH18
        End Get
    End Property

    Public ReadOnly Property PN6_S_QuoRH18Column() As DataColumn
        Get
            Return dcPN6_S_QuoRH18
        End Get
    End Property

    Public ReadOnly Property PN6_S_daRL4c3Column() As DataColumn
        Get
            Return dcPN6_S_daRL4c3
        End Get
    End Property

    Public ReadOnly Property PN6_S_QuoRL4c3Column() As DataColumn
        Get
            Return dcPN6_S_QuoRL4c3
        End Get
    End Property

    Public ReadOnly Property PN6_S_daRH23Column() As DataColumn
        Get
            Return dcPN6_S_daRH23
        End Get
    End Property

    Public ReadOnly Property PN6_S_QuoRH23Column() As DataColumn
        Get
            Return dcPN6_S_QuoRH23
        End Get
    End Property

    ''' <summary>
    ''' PN6_S_daRL4c9 and PN6_E_daRL4c9 differ by a single letter yet are separate fields. A slip
    ''' between them still compiles and silently reads or writes the wrong cell.
    ''' </summary>
    Public ReadOnly Property PN6_S_daRL4c9Column() As DataColumn
        Get
            Return dcPN6_S_daRL4c9
        End Get
    End Property

    Public ReadOnly Property PN6_S_QuoRL4c9Column() As DataColumn
        Get
            Return dcPN6_S_QuoRL4c9
        End Get
    End Property

    ''' <summary>
    ''' The getters ending in _P close the region. Reading any of these cells on a row with no value
    ''' gives DBNull.Value, so a sum over several of them must treat each null as zero explicitly.
    ''' For example, 1200 in one cell and null in the next must give 1200, not an exception.
    ''' </summary>
    Public ReadOnly Property ReddTerr_PColumn() As DataColumn
        Get
            Return dcReddTerr_P
        End Get
    End Property

    Public ReadOnly Property ReddFabb_PColumn() As DataColumn
        Get
            Return dcReddFabb_P
        End Get
    End Property

    Public ReadOnly Property ReddEntiContPub_PColumn() As DataColumn
        Get
            Return dcReddEntiContPub_P
        End Get
    End Property

    Public ReadOnly Property ReddAllAgr_PColumn() As DataColumn
        Get
            Return dcReddAllAgr_P
        End Get
    End Property

    Public ReadOnly Property ReddArtProf_PColumn() As DataColumn
        Get
            Return dcReddArtProf_P
        End Get
    End Property

    Public ReadOnly Property ReddImpContOrd_PColumn() As DataColumn
        Get
            Return dcReddImpContOrd_P
        End Get
    End Property

    Public ReadOnly Property ReddImpContSemp_PColumn() As DataColumn
        Get
            Return dcReddImpContSemp_P
        End Get
    End Property

    Public ReadOnly Property ReddPartecip_PColumn() As DataColumn
        Get
            Return dcReddPartecip_P
        End Get
    End Property

    Public ReadOnly Property ReddDiv_PColumn() As DataColumn
        Get
            ' With T set to the column's nullable DataType, Field(Of T) followed by
            ' GetValueOrDefault reads a null cell as 0 in one step, with no separate IsNull test.
            ' A T that does not match DataType throws InvalidCastException even on cells that hold
            ' a value.
            Return dcReddDiv_P
        End Get
    End Property

    Public ReadOnly Property ReddCessPart_PColumn() As DataColumn
        Get
            Return dcReddCessPart_P
        End Get
    End Property

    ''' <summary>
    ''' ItemArray builds a new array on each read, so changing an element of it leaves this cell
    ''' untouched. Write through the row indexer with this column, or assign a whole new ItemArray,
    ''' to change the stored value.
    ''' </summary>
    Public ReadOnly Property RimbOnPrecEs_PColumn() As DataColumn
        Get
            ' Row values read through these columns can also be taken in an older state, as
            ' row(col, DataRowVersion.Original). That form throws if the row has no original
            ' version, for instance a row added and not yet accepted, so check row.HasVersion
            ' first.
            Return dcRimbOnPrecEs_P
        End Get
    End Property


#End Region

End Class

End Class
