Partial Public Class ds760_044
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _760_044DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' The accessor hands back the DataColumn object, not bridator name. Row access such as
        ''' row(table.FLAGColumn) therefore resolves by reference. It keeps working if ColumnName is
        ''' changed, and it does not depend on the column's ordinal position.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                ' Returns the reference held in dcFLAG as it is, with no lookup and no check. Two
                ' calls give the same object while the field is unchanged, so callers can compare
                ' columns with Is. If the field holds Nothing, the getter returns Nothing, and
                ' passing that to DataRow's column indexer throws ArgumentNullException.
                Return Me.dcFLAG
            End Get
        End Property
        
        ''' <summary>
        ''' The DataColumn returned here can be passed to row.IsNull before a read. When the cell
        ''' holds DBNull.Value, converting row(table.DatVarColumn) straight to a value type throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                ' This getter has no side effects, so it is cheap inside loops over many rows.
                ' Caching the result in a local variable gives the same object for as long as
                ' dcDatVar is not reassigned.
                Return Me.dcDatVar
            End Get
        End Property
        
        ''' <summary>
        ''' DataRow's column indexer checks that the column belongs to the row's own table. Passing
        ''' OraVarColumn with a row from another DataTable throws ArgumentException, even when that
        ''' table has a column with the same name.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                ' Returns dcOraVar exactly as stored. Nothing here formats a value or combines it
                ' with the DatVar column; each cell is read and written on its own.
                Return Me.dcOraVar
            End Get
        End Property
        
        ''' <summary>
        ''' Writing through row(table.FlagEditColumn) raises the table's ColumnChanging and
        ''' ColumnChanged events, and this same DataColumn is in the event arguments. A handler can
        ''' therefore test e.Column Is table.FlagEditColumn and needs no name comparison.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        ''' <summary>
        ''' While a row is edited but not yet accepted, row(table.ChiavePadreColumn,
        ''' DataRowVersion.Original) reads the value from before the edit. The plain indexer reads
        ''' only the current value.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                ' The object returned is the field's reference, not a copy. Setting its
                ' ColumnName, DefaultValue or AllowDBNull changes it for every other caller that
                ' obtains the same object.
                Return Me.dcChiavePadre
            End Get
        End Property
        
        ''' <summary>
        ''' Like its neighbours, this accessor adds no logic of its own. All checks on a value come
        ''' from the DataColumn's own settings when the value is written through it.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        ''' <summary>
        ''' DataView.RowFilter, DataView.Sort and DataTable.Select parse column names, not objects.
        ''' Code that builds such strings can use ProvenienzaColumn.ColumnName, so that a renamed
        ''' column still matches the filter.
        ''' </summary>
        Public ReadOnly Property ProvenienzaColumn() As System.Data.DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        
        ''' <summary>
        ''' DataRow.SetColumnError and GetColumnError both take a DataColumn. A message attached
        ''' through ForzaQuadroColumn stays on that cell, and row.GetColumnsInError lists it.
        ''' </summary>
        Public ReadOnly Property ForzaQuadroColumn() As System.Data.DataColumn
            Get
                Return Me.dcForzaQuadro
            End Get
        End Property
        
        ''' <summary>
        ''' A value assigned through this column must convert to its DataType. If it cannot, for
        ''' example the text "abc" into a numeric column, DataRow's indexer throws
        ''' ArgumentException.
        ''' </summary>
        Public ReadOnly Property QuadroChiusoColumn() As System.Data.DataColumn
            Get
                Return Me.dcQuadroChiuso
            End Get
        End Property
        
        ''' <summary>
        ''' Callers that need to know what to cast to can read Calc_GColumn.DataType from the
        ''' returned object rather than assume a type.
        ''' </summary>
        Public ReadOnly Property Calc_GColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_G
            End Get
        End Property
        
        ''' <summary>
        ''' The value of G1Codif is read through this column object alone. Nothing here relates it
        ''' to G1DesAt or to any other column.
        ''' </summary>
        Public ReadOnly Property G1CodifColumn() As System.Data.DataColumn
            Get
                Return Me.dcG1Codif
            End Get
        End Property
        
        ''' <summary>
        ''' When the column is a string column with MaxLength set, assigning a longer string through
        ''' it throws ArgumentException. The limit comes from the same object this getter returns.
        ''' </summary>
        Public ReadOnly Property G1DesAtColumn() As System.Data.DataColumn
            Get
                Return Me.dcG1DesAt
            End Get
        End Property
        
        ''' <summary>
        ''' A cell is cleared by assigning DBNull.Value through this column. When the column's
        ''' AllowDBNull is False, that assignment throws NoNullAllowedException.
        ''' </summary>
        Public ReadOnly Property CausaEsclStudiColumn() As System.Data.DataColumn
            Get
                Return Me.dcCausaEsclStudi
            End Get
        End Property
        
        ''' <summary>
        ''' The reference returned never changes between calls unless dcIndAt is reassigned. Code
        ''' that keeps the column in a dictionary key or a list therefore finds it again by
        ''' reference.
        ''' </summary>
        Public ReadOnly Property IndAtColumn() As System.Data.DataColumn
            Get
                Return Me.dcIndAt
            End Get
        End Property
        
        ''' <summary>
        ''' CodCom, ComAt, CapAt and ProAt are four separate fields with four getters. Reading one
        ''' never reads the others.
        ''' </summary>
        Public ReadOnly Property CodComColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodCom
            End Get
        End Property
        
        ''' <summary>
        ''' Writes through row(table.ComAtColumn) mark an Unchanged row as Modified. The previous
        ''' value stays readable through DataRowVersion.Original until AcceptChanges is called.
        ''' </summary>
        Public ReadOnly Property ComAtColumn() As System.Data.DataColumn
            Get
                Return Me.dcComAt
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcCapAt unchanged. Any padding or format rule for the stored value comes from
        ''' code that writes the cell, not from this accessor.
        ''' </summary>
        Public ReadOnly Property CapAtColumn() As System.Data.DataColumn
            Get
                Return Me.dcCapAt
            End Get
        End Property
        
        ''' <summary>
        ''' DataRow.HasVersion reports whether a version such as Proposed exists for a row. Inside
        ''' BeginEdit and EndEdit, row(table.ProAtColumn, DataRowVersion.Proposed) reads the value
        ''' that is not yet committed.
        ''' </summary>
        Public ReadOnly Property ProAtColumn() As System.Data.DataColumn
            Get
                Return Me.dcProAt
            End Get
        End Property
        
        ''' <summary>
        ''' MaggIVATot and MaggIVAPar are two fields returned by two getters. Neither getter reads
        ''' the other's value.
        ''' </summary>
        Public ReadOnly Property MaggIVATotColumn() As System.Data.DataColumn
            Get
                ' Code that sums amounts over many rows reads each cell through this same object,
                ' for example with row.IsNull checked first. A row whose cell is DBNull would
                ' otherwise make the cast throw partway through the loop.
                Return Me.dcMaggIVATot
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Compute takes an aggregate expression built from column names, for example
        ''' "Sum(" plus MaggIVAParColumn.ColumnName plus ")". A filter passed as its second argument
        ''' narrows the rows.
        ''' </summary>
        Public ReadOnly Property MaggIVAParColumn() As System.Data.DataColumn
            Get
                Return Me.dcMaggIVAPar
            End Get
        End Property
        
        ''' <summary>
        ''' Assignment through this column converts the value to the column's DataType at write
        ''' time. Reads then return that stored type boxed as Object.
        ''' </summary>
        Public ReadOnly Property RicaviAggioColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicaviAggio
            End Get
        End Property
        
        ''' <summary>
        ''' Flag columns such as this one are separate from the amount columns next to them. These
        ''' accessors do not tie the two together. Code that depends on both must read both and
        ''' write both.
        ''' </summary>
        Public ReadOnly Property RicArt85_FlagDedColumn() As System.Data.DataColumn
            Get
                ' Returns dcRicArt85_FlagDed as stored. The getter gives no default for a flag
                ' whose cell holds DBNull, so readers test row.IsNull before they interpret it.
                Return Me.dcRicArt85_FlagDed
            End Get
        End Property
        
        ''' <summary>
        ''' The _c1 suffix is part of the name, and RicArt85_c2Column returns a different field.
        ''' Taking one for the other silently reads or writes the other cell.
        ''' </summary>
        Public ReadOnly Property RicArt85_c1Column() As System.Data.DataColumn
            Get
                ' The object returned is used both for value access and for metadata such as
                ' Caption and DataType. Both come from the same field, dcRicArt85_c1.
                Return Me.dcRicArt85_c1
            End Get
        End Property
        
        ''' <summary>
        ''' No arithmetic happens in this getter. Whatever value sits in the cell is what
        ''' row(table.RicArt85_DedForfColumn) returns.
        ''' </summary>
        Public ReadOnly Property RicArt85_DedForfColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicArt85_DedForf
            End Get
        End Property
        
        ''' <summary>
        ''' The _Forf columns here and in the next two accessors are separate fields. Each getter
        ''' returns only its own.
        ''' </summary>
        Public ReadOnly Property RicAttSin_ForfColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicAttSin_Forf
            End Get
        End Property
        
        ''' <summary>
        ''' DataRow.Item(DataColumn) skips the name search that the string overload does through the
        ''' table's Columns collection. Each read is resolved straight from the object this getter
        ''' returns.
        ''' </summary>
        Public ReadOnly Property RicAltreAtt_ForfColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicAltreAtt_Forf
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcRicFontiRinno_Forf with no conversion. A caller that needs Decimal arithmetic
        ''' converts the boxed value itself after checking for DBNull.
        ''' </summary>
        Public ReadOnly Property RicFontiRinno_ForfColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicFontiRinno_Forf
            End Get
        End Property
        
        ''' <summary>
        ''' Edits made through this column can be undone per row with RejectChanges. That call
        ''' restores the values from before the last AcceptChanges, in this column and every other
        ''' column of the row.
        ''' </summary>
        Public ReadOnly Property RicEno_OleoColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicEno_Oleo
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as RicArt85_c1Column above, but a different field. Example: writing 300
        ''' through this column and 120 through RicArt85_c1Column leaves two cells holding 300 and
        ''' 120, and nothing here relates them.
        ''' </summary>
        Public ReadOnly Property RicArt85_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcRicArt85_c2
            End Get
        End Property
        
        ''' <summary>
        ''' The returned column works with DataRow.Item, IsNull, GetColumnError and the version
        ''' overloads alike. All of them take the DataColumn object rather than a name.
        ''' </summary>
        Public ReadOnly Property AltriRicaviColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriRicavi
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcPlusvCessPartecip directly. An event handler that watches this column compares
        ''' e.Column with this object, because the ColumnChanged arguments carry the column
        ''' reference.
        ''' </summary>
        Public ReadOnly Property PlusvCessPartecipColumn() As System.Data.DataColumn
            Get
                Return Me.dcPlusvCessPartecip
            End Get
        End Property
        
        ''' <summary>
        ''' AltriRicArt85c1 has no underscore before c1, unlike RicArt85_c1. The two names differ in
        ''' more than that prefix, so a lookup by string must match each exactly.
        ''' </summary>
        Public ReadOnly Property AltriRicArt85c1Column() As System.Data.DataColumn
            Get
                Return Me.dcAltriRicArt85c1
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcRicArt145_FlagDed. The flag is one cell and RicArt145Column returns another,
        ''' following the same split described for RicArt85_FlagDed.
        ''' </summary>
        Public ReadOnly Property RicArt145_FlagDedColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicArt145_FlagDed
            End Get
        End Property
        
        ''' <summary>
        ''' When the same row holds a flag and this amount, setting them inside one BeginEdit and
        ''' EndEdit pair raises the table's RowChanged event once, at EndEdit, rather than after
        ''' each cell. The two values are committed together.
        ''' </summary>
        Public ReadOnly Property RicArt145Column() As System.Data.DataColumn
            Get
                Return Me.dcRicArt145
            End Get
        End Property
        
        ''' <summary>
        ''' The getter returns the field and nothing else. Reading this column for a row whose
        ''' RowState is Deleted throws DeletedRowInaccessibleException unless
        ''' DataRowVersion.Original is passed.
        ''' </summary>
        Public ReadOnly Property RicAltroColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicAltro
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcAdegParStudi. Writing a value identical to the stored one still goes through
        ''' the column's change events.
        ''' </summary>
        Public ReadOnly Property AdegParStudiColumn() As System.Data.DataColumn
            Get
                Return Me.dcAdegParStudi
            End Get
        End Property
        
        ''' <summary>
        ''' An accessor like this is safe to read from any thread, since it only returns a field.
        ''' Writing cells through the returned column is a DataTable write, and DataTable writes are
        ''' not thread-safe without outside locking.
        ''' </summary>
        Public ReadOnly Property RicNoAnnotatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcRicNoAnnotati
            End Get
        End Property
        
        ''' <summary>
        ''' The PlusvAut_daAltA_c1 and _c2 columns are two fields. A loop that handles both must
        ''' name both accessors, because nothing here enumerates the pair.
        ''' </summary>
        Public ReadOnly Property PlusvAut_daAltA_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcPlusvAut_daAltA_c1
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcPlusvAut_daAltA_c2, the second of the pair. Its cell changes only when written
        ''' through this column or through its name.
        ''' </summary>
        Public ReadOnly Property PlusvAut_daAltA_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcPlusvAut_daAltA_c2
            End Get
        End Property
        
        ''' <summary>
        ''' PlusvNoRateizz_c1 and PlusvNoRateizz_c2 are not next to each other in this class.
        ''' PlusvRamoAz_c1Column sits between them, which has no effect on how either is read.
        ''' </summary>
        Public ReadOnly Property PlusvNoRateizz_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcPlusvNoRateizz_c1
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcPlusvRamoAz_c1 unchanged. Only the suffix _c1 appears on this name among the
        ''' accessors here; no other PlusvRamoAz getter follows it.
        ''' </summary>
        Public ReadOnly Property PlusvRamoAz_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcPlusvRamoAz_c1
            End Get
        End Property
        
        ''' <summary>
        ''' Example: a row with 1000 in PlusvNoRateizz_c1 and 400 in PlusvNoRateizz_c2 keeps those
        ''' two values apart. Reading this column returns 400 and never 1400.
        ''' </summary>
        Public ReadOnly Property PlusvNoRateizz_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcPlusvNoRateizz_c2
            End Get
        End Property
        
        ''' <summary>
        ''' PlusvAut_c1 and PlusvAut_daAltA_c1 differ only in the _daAltA part. Both are separate
        ''' fields and separate cells.
        ''' </summary>
        Public ReadOnly Property PlusvAut_c1Column() As System.Data.DataColumn
            Get
                Return Me.dcPlusvAut_c1
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcPlusvAut_c2. A typo between this and PlusvAut_daAltA_c2Column compiles either
        ''' way, because both return DataColumn.
        ''' </summary>
        Public ReadOnly Property PlusvAut_c2Column() As System.Data.DataColumn
            Get
                Return Me.dcPlusvAut_c2
            End Get
        End Property
        
        ''' <summary>
        ''' ContrAut_daAltA, ContrNoRateizz and ContrAut are three separate fields. Each getter
        ''' returns only one and does no arithmetic between them.
        ''' </summary>
        Public ReadOnly Property ContrAut_daAltAColumn() As System.Data.DataColumn
            Get
                Return Me.dcContrAut_daAltA
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcContrNoRateizz. When the column has an Expression set, the cell is computed by
        ''' the DataTable and assigning through it throws ReadOnlyException. The getter itself is
        ''' the same in either case.
        ''' </summary>
        Public ReadOnly Property ContrNoRateizzColumn() As System.Data.DataColumn
            Get
                Return Me.dcContrNoRateizz
            End Get
        End Property
        
        ''' <summary>
        ''' The column object can be tested with ReadOnly and Expression properties before writing,
        ''' so a caller learns whether the cell accepts assignments.
        ''' </summary>
        Public ReadOnly Property ContrAutColumn() As System.Data.DataColumn
            Get
                Return Me.dcContrAut
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcTerreni. Reading the cell gives the current version of the value unless a
        ''' DataRowVersion is passed.
        ''' </summary>
        Public ReadOnly Property TerreniColumn() As System.Data.DataColumn
            Get
                Return Me.dcTerreni
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcFabbricati. Values in this cell and in Terreni are independent; neither getter
        ''' reads the other.
        ''' </summary>
        Public ReadOnly Property FabbricatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcFabbricati
            End Get
        End Property
        
        ''' <summary>
        ''' Upward adjustments are stored as separate Cod and Val columns. The pairing exists only
        ''' in the names; these accessors do not keep a code and bridator amount in step.
        ''' </summary>
        Public ReadOnly Property VarAumCod01Column() As System.Data.DataColumn
            Get
                ' The Cod accessor gives the cell that holds a code, and VarAumVal01Column gives
                ' the cell for its value. Example: writing code "01" and value 250 needs two
                ' assignments, one through each column.
                Return Me.dcVarAumCod01
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal01Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumVal01. A write here leaves VarAumCod01 as it was, so a value can
                ' be present with an empty code, or the reverse.
                Return Me.dcVarAumVal01
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod02Column() As System.Data.DataColumn
            Get
                ' The numbers in these names jump, for example from 04 to 06 and from 06 to 08. A
                ' loop that builds names such as "VarAumCod" and a counter would ask for names
                ' that no accessor here returns.
                Return Me.dcVarAumCod02
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal02Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumVal02. The matching code cell is read through VarAumCod02Column,
                ' never through this object.
                Return Me.dcVarAumVal02
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod03Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumCod03. The next accessor declared is AlloggiSocialiColumn, not
                ' one named VarAumVal03Column.
                Return Me.dcVarAumCod03
            End Get
        End Property
        
        ''' <summary>
        ''' Named columns sit between the coded pairs. The order of the properties says nothing
        ''' reliable about column ordinals.
        ''' </summary>
        Public ReadOnly Property AlloggiSocialiColumn() As System.Data.DataColumn
            Get
                ' Returns dcAlloggiSociali. Code that writes adjustments in declaration order
                ' reaches this column between VarAumCod03 and VarAumCod04, and position in the
                ' class gives it no tie to either.
                Return Me.dcAlloggiSociali
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod04Column() As System.Data.DataColumn
            Get
                ' VarAumCod04 and VarAumVal04 follow the usual Cod then Val order. Each returns
                ' its own field.
                Return Me.dcVarAumCod04
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal04Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumVal04. Example: storing 75 here and reading VarAumVal06Column
                ' gives the 06 cell, not 75.
                Return Me.dcVarAumVal04
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod06Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumCod06. The getter does not check the code's format or value.
                Return Me.dcVarAumCod06
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal06Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumVal06, paired in name only with VarAumCod06Column above.
                Return Me.dcVarAumVal06
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod08Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumCod08. The accessor declared after it is UtiliSoggEsteroColumn,
                ' a named column rather than one with Val and 08.
                Return Me.dcVarAumCod08
            End Get
        End Property
        
        Public ReadOnly Property UtiliSoggEsteroColumn() As System.Data.DataColumn
            Get
                ' Returns dcUtiliSoggEstero. This cell is written and read on its own like any
                ' other column here.
                Return Me.dcUtiliSoggEstero
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod09Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumCod09. RedditoDaTrustColumn is the next accessor, so a Cod and
                ' Val pair with 09 is not what follows.
                Return Me.dcVarAumCod09
            End Get
        End Property
        
        Public ReadOnly Property RedditoDaTrustColumn() As System.Data.DataColumn
            Get
                ' Returns dcRedditoDaTrust with no conversion or check.
                Return Me.dcRedditoDaTrust
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod10Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumCod10. The next accessor is RecRetiImpreseColumn.
                Return Me.dcVarAumCod10
            End Get
        End Property
        
        Public ReadOnly Property RecRetiImpreseColumn() As System.Data.DataColumn
            Get
                ' Returns dcRecRetiImprese. Its value is independent of VarAumCod10 and
                ' VarAumCod11.
                Return Me.dcRecRetiImprese
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod11Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumCod11. The next accessor is PlusvResidenzaEsteroColumn.
                Return Me.dcVarAumCod11
            End Get
        End Property
        
        Public ReadOnly Property PlusvResidenzaEsteroColumn() As System.Data.DataColumn
            Get
                ' Returns dcPlusvResidenzaEstero, a separate cell that nothing here relates to the
                ' code cells around it.
                Return Me.dcPlusvResidenzaEstero
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod12Column() As System.Data.DataColumn
            Get
                ' From 12 on, the upward Cod and Val accessors appear in pairs again: 12, 13, 15,
                ' 16, 20, 21, 22, 23, 25 and 26.
                Return Me.dcVarAumCod12
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal12Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumVal12. Example: writing 50 through this column changes only the
                ' 12 value cell, and VarAumCod12 keeps whatever it held.
                Return Me.dcVarAumVal12
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod13Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumCod13. The getter is the same shape as every other: it returns
                ' the field and nothing else.
                Return Me.dcVarAumCod13
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal13Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumVal13.
                Return Me.dcVarAumVal13
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod15Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumCod15. No accessor with 14 appears between 13 and 15 in the
                ' upward group.
                Return Me.dcVarAumCod15
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal15Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumVal15.
                Return Me.dcVarAumVal15
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod16Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumCod16. The pair 16 is followed by 20 in this group.
                Return Me.dcVarAumCod16
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal16Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumVal16.
                Return Me.dcVarAumVal16
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod20Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumCod20. Because the names differ only in their digits, a
                ' copy-paste slip such as VarAumCod20 for VarAumCod02 compiles and runs without
                ' error.
                Return Me.dcVarAumCod20
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal20Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumVal20.
                Return Me.dcVarAumVal20
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod21Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumCod21.
                Return Me.dcVarAumCod21
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal21Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumVal21.
                Return Me.dcVarAumVal21
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod22Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumCod22.
                Return Me.dcVarAumCod22
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal22Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumVal22.
                Return Me.dcVarAumVal22
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod23Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumCod23.
                Return Me.dcVarAumCod23
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal23Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumVal23.
                Return Me.dcVarAumVal23
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod25Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumCod25.
                Return Me.dcVarAumCod25
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal25Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumVal25.
                Return Me.dcVarAumVal25
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod26Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumCod26.
                Return Me.dcVarAumCod26
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal26Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumVal26.
                Return Me.dcVarAumVal26
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod99Column() As System.Data.DataColumn
            Get
                ' Returns dcVarAumCod99. It is followed by AltriCompPosDivSuccColumn rather than
                ' by an accessor named VarAumVal99Column.
                Return Me.dcVarAumCod99
            End Get
        End Property
        
        Public ReadOnly Property AltriCompPosDivSuccColumn() As System.Data.DataColumn
            Get
                ' Returns dcAltriCompPosDivSucc, read and written on its own.
                Return Me.dcAltriCompPosDivSucc
            End Get
        End Property
        
        ''' <summary>
        ''' This accessor only returns the column. It neither computes nor checks the total against
        ''' the adjustment columns above it.
        ''' </summary>
        Public ReadOnly Property TotAltriCompPosColumn() As System.Data.DataColumn
            Get
                ' Example: with VarAumVal01 at 200 and VarAumVal02 at 50, this cell still returns
                ' whatever was last written into it until some code stores 250.
                Return Me.dcTotAltriCompPos
            End Get
        End Property
        
        ''' <summary>
        ''' This is a plain column accessor like the others. The sum held in the column is not
        ''' derived from the other columns by anything in this getter.
        ''' </summary>
        Public ReadOnly Property TotCompPosColumn() As System.Data.DataColumn
            Get
                ' Reading row(table.TotCompPosColumn) returns the stored cell. When the stored
                ' figure lags behind the cells it is meant to match, nothing in this getter
                ' reports it.
                Return Me.dcTotCompPos
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcEsistInizialiArt92. The three EsistIniziali columns, for 92, 93 and 94, are
        ''' separate fields.
        ''' </summary>
        Public ReadOnly Property EsistInizialiArt92Column() As System.Data.DataColumn
            Get
                ' The object returned here can be passed to DataRow.IsNull, the version overloads
                ' and the column error methods like any other column.
                Return Me.dcEsistInizialiArt92
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcEsistInizialiArt93.
        ''' </summary>
        Public ReadOnly Property EsistInizialiArt93Column() As System.Data.DataColumn
            Get
                Return Me.dcEsistInizialiArt93
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcEsistInizialiArt94.
        ''' </summary>
        Public ReadOnly Property EsistInizialiArt94Column() As System.Data.DataColumn
            Get
                Return Me.dcEsistInizialiArt94
            End Get
        End Property
        
        ''' <summary>
        ''' The three columns just above and this one are independent columns. Reading this one does
        ''' not add them up.
        ''' </summary>
        Public ReadOnly Property TotEsistInizialiColumn() As System.Data.DataColumn
            Get
                ' Example: with 100, 20 and 5 in the three cells above, this column reads 125 only
                ' if some code has written 125 into it.
                Return Me.dcTotEsistIniziali
            End Get
        End Property
        
        ''' <summary>
        ''' CostiMatPrime, CostiAggFisso, CostiAggDistr and CostiDistr are four fields. Each getter
        ''' returns one, and none of them sums the others.
        ''' </summary>
        Public ReadOnly Property CostiMatPrimeColumn() As System.Data.DataColumn
            Get
                Return Me.dcCostiMatPrime
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcCostiAggFisso.
        ''' </summary>
        Public ReadOnly Property CostiAggFissoColumn() As System.Data.DataColumn
            Get
                Return Me.dcCostiAggFisso
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcCostiAggDistr. Its name differs from CostiDistr only by Agg, so the two are
        ''' easy to confuse; both compile as DataColumn.
        ''' </summary>
        Public ReadOnly Property CostiAggDistrColumn() As System.Data.DataColumn
            Get
                Return Me.dcCostiAggDistr
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcCostiDistr.
        ''' </summary>
        Public ReadOnly Property CostiDistrColumn() As System.Data.DataColumn
            Get
                Return Me.dcCostiDistr
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcCompAmmArt95c5. The name uses c5 with no underscore, unlike the _c1 style
        ''' elsewhere, which matters only to code that looks columns up by string.
        ''' </summary>
        Public ReadOnly Property CompAmmArt95c5Column() As System.Data.DataColumn
            Get
                Return Me.dcCompAmmArt95c5
            End Get
        End Property
        
        ''' <summary>
        ''' CompNoSoci, CompProf and CompCoCoCo are separate cells. Writing one leaves the others
        ''' unchanged.
        ''' </summary>
        Public ReadOnly Property CompNoSociColumn() As System.Data.DataColumn
            Get
                Return Me.dcCompNoSoci
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcCompProf.
        ''' </summary>
        Public ReadOnly Property CompProfColumn() As System.Data.DataColumn
            Get
                Return Me.dcCompProf
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcCompCoCoCo.
        ''' </summary>
        Public ReadOnly Property CompCoCoCoColumn() As System.Data.DataColumn
            Get
                Return Me.dcCompCoCoCo
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcAltreSpeseLavDip.
        ''' </summary>
        Public ReadOnly Property AltreSpeseLavDipColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltreSpeseLavDip
            End Get
        End Property
        
        ''' <summary>
        ''' NumGGIta and NumGGEst are two fields. Their DataType, read from the returned objects,
        ''' decides what kind of value each accepts.
        ''' </summary>
        Public ReadOnly Property NumGGItaColumn() As System.Data.DataColumn
            Get
                ' Returns dcNumGGIta. A value that cannot be converted to the column's DataType
                ' makes the write throw ArgumentException.
                Return Me.dcNumGGIta
            End Get
        End Property
        
        Public ReadOnly Property NumGGEstColumn() As System.Data.DataColumn
            Get
                ' Returns dcNumGGEst.
                Return Me.dcNumGGEst
            End Get
        End Property
        
        Public ReadOnly Property SpeTrasCorrColumn() As System.Data.DataColumn
            Get
                ' Returns dcSpeTrasCorr.
                Return Me.dcSpeTrasCorr
            End Get
        End Property
        
        ''' <summary>
        ''' The flag and the deduction that follows are separate columns. Changing one through bridator
        ''' column leaves the other as it was.
        ''' </summary>
        Public ReadOnly Property FlagDedArt95c4Column() As System.Data.DataColumn
            Get
                ' Returns dcFlagDedArt95c4. Readers check row.IsNull on this column before
                ' treating the flag as set or cleared.
                Return Me.dcFlagDedArt95c4
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcDedComplessiva. Example: clearing the flag above leaves a stored 500 in this
        ''' cell at 500.
        ''' </summary>
        Public ReadOnly Property DedComplessivaColumn() As System.Data.DataColumn
            Get
                Return Me.dcDedComplessiva
            End Get
        End Property
        
        ''' <summary>
        ''' G15SpeLavDip, G15DiCuiProf and G15CoCoCo are three fields with three getters. Nothing
        ''' here checks that one is at most another.
        ''' </summary>
        Public ReadOnly Property G15SpeLavDipColumn() As System.Data.DataColumn
            Get
                ' Returns dcG15SpeLavDip.
                Return Me.dcG15SpeLavDip
            End Get
        End Property
        
        Public ReadOnly Property G15DiCuiProfColumn() As System.Data.DataColumn
            Get
                ' Returns dcG15DiCuiProf.
                Return Me.dcG15DiCuiProf
            End Get
        End Property
        
        Public ReadOnly Property G15CoCoCoColumn() As System.Data.DataColumn
            Get
                ' Returns dcG15CoCoCo.
                Return Me.dcG15CoCoCo
            End Get
        End Property
        
        ''' <summary>
        ''' This is a column accessor only. The G15 columns above and this one are read and written
        ''' independently.
        ''' </summary>
        Public ReadOnly Property TotSpeseLavDipColumn() As System.Data.DataColumn
            Get
                ' Example: with 1000, 300 and 200 stored in the three G15 cells, this column still
                ' returns its own stored value, not a figure derived from them.
                Return Me.dcTotSpeseLavDip
            End Get
        End Property
        
        ''' <summary>
        ''' Returns dcUtiliAssociati.
        ''' </summary>
        Public ReadOnly Property UtiliAssociatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcUtiliAssociati
            End Get
        End Property
        
        ''' <summary>
        ''' QuoteAmmortamento, AmmBeniMobili and BeniNoSupEuro516 are three separate cells. The
        ''' getters return their fields one by one.
        ''' </summary>
        Public ReadOnly Property QuoteAmmortamentoColumn() As System.Data.DataColumn
            Get
                ' Returns dcQuoteAmmortamento.
                Return Me.dcQuoteAmmortamento
            End Get
        End Property
        
        Public ReadOnly Property AmmBeniMobiliColumn() As System.Data.DataColumn
            Get
                ' Returns dcAmmBeniMobili.
                Return Me.dcAmmBeniMobili
            End Get
        End Property
        
        Public ReadOnly Property BeniNoSupEuro516Column() As System.Data.DataColumn
            Get
                ' Returns dcBeniNoSupEuro516. The digits are part of the member name and are used
                ' here as they stand.
                Return Me.dcBeniNoSupEuro516
            End Get
        End Property
        
        Public ReadOnly Property CanoniLocFinanziariaColumn() As System.Data.DataColumn
            Get
                ' Returns dcCanoniLocFinanziaria.
                Return Me.dcCanoniLocFinanziaria
            End Get
        End Property
        
        Public ReadOnly Property DedForfRicaviG2Column() As System.Data.DataColumn
            Get
                ' Returns dcDedForfRicaviG2. The G2 and G4 suffixes tell this column apart from
                ' DedForfRicaviG4Column; the two fields are distinct.
                Return Me.dcDedForfRicaviG2
            End Get
        End Property
        
        Public ReadOnly Property DedForfRicaviG4Column() As System.Data.DataColumn
            Get
                ' Returns dcDedForfRicaviG4.
                Return Me.dcDedForfRicaviG4
            End Get
        End Property
        
        ''' <summary>
        ''' The two DedForfRicavi columns above and this one are independent. No sum is formed here.
        ''' </summary>
        Public ReadOnly Property TotDedForfRicaviColumn() As System.Data.DataColumn
            Get
                ' Example: with 40 in the G2 cell and 60 in the G4 cell, this column returns
                ' whatever was stored in it, which is 100 only if some code wrote 100.
                Return Me.dcTotDedForfRicavi
            End Get
        End Property
        
        Public ReadOnly Property CostiGodiTerziColumn() As System.Data.DataColumn
            Get
                ' Returns dcCostiGodiTerzi. The columns CanoniImmobili and BeniLocNoFin that
                ' follow are separate cells.
                Return Me.dcCostiGodiTerzi
            End Get
        End Property
        
        Public ReadOnly Property CanoniImmobiliColumn() As System.Data.DataColumn
            Get
                ' Returns dcCanoniImmobili.
                Return Me.dcCanoniImmobili
            End Get
        End Property
        
        Public ReadOnly Property BeniLocNoFinColumn() As System.Data.DataColumn
            Get
                ' Returns dcBeniLocNoFin.
                Return Me.dcBeniLocNoFin
            End Get
        End Property
        
        Public ReadOnly Property MinusvOrdColumn() As System.Data.DataColumn
            Get
                ' MinusvOrd and MinusvCessPart are two fields. Each accessor returns only its own.
                Return Me.dcMinusvOrd
            End Get
        End Property
        
        Public ReadOnly Property MinusvCessPartColumn() As System.Data.DataColumn
            Get
                ' Returns dcMinusvCessPart.
                Return Me.dcMinusvCessPart
            End Get
        End Property
        
        Public ReadOnly Property SpesePiuEsColumn() As System.Data.DataColumn
            Get
                ' SpesePiuEs and AltreSpPiuEsDed are separate columns. A write through one never
                ' changes the other.
                Return Me.dcSpesePiuEs
            End Get
        End Property
        
        Public ReadOnly Property AltreSpPiuEsDedColumn() As System.Data.DataColumn
            Get
                ' Returns dcAltreSpPiuEsDed.
                Return Me.dcAltreSpPiuEsDed
            End Get
        End Property
        
        Public ReadOnly Property SpeRappDed100Column() As System.Data.DataColumn
            Get
                ' Returns dcSpeRappDed100. The 100 is part of the name.
                Return Me.dcSpeRappDed100
            End Get
        End Property
        
        Public ReadOnly Property SpeDedParzialeColumn() As System.Data.DataColumn
            Get
                ' SpeDedParziale and SpeDedParziale75 differ only by the trailing 75. They return
                ' different fields, so a slip between them changes which cell is read.
                Return Me.dcSpeDedParziale
            End Get
        End Property
        
        Public ReadOnly Property SpeDedParziale75Column() As System.Data.DataColumn
            Get
                ' Returns dcSpeDedParziale75.
                Return Me.dcSpeDedParziale75
            End Get
        End Property
        
        Public ReadOnly Property RicGestCarattColumn() As System.Data.DataColumn
            Get
                ' Returns dcRicGestCaratt.
                Return Me.dcRicGestCaratt
            End Get
        End Property
        
        Public ReadOnly Property RapprLimDedColumn() As System.Data.DataColumn
            Get
                ' Returns dcRapprLimDed. Nothing here limits or clamps the value in the cell.
                Return Me.dcRapprLimDed
            End Get
        End Property
        
        Public ReadOnly Property SpeseNewCostDedColumn() As System.Data.DataColumn
            Get
                ' Returns dcSpeseNewCostDed.
                Return Me.dcSpeseNewCostDed
            End Get
        End Property
        
        Public ReadOnly Property SpeAlbColumn() As System.Data.DataColumn
            Get
                ' SpeAlb and SpeAlbDed are two cells. Reading the Ded column never reads SpeAlb.
                Return Me.dcSpeAlb
            End Get
        End Property
        
        Public ReadOnly Property SpeAlbDedColumn() As System.Data.DataColumn
            Get
                ' Returns dcSpeAlbDed.
                Return Me.dcSpeAlbDed
            End Get
        End Property
        
        Public ReadOnly Property SpBeniUsoPromColumn() As System.Data.DataColumn
            Get
                ' Returns dcSpBeniUsoProm.
                Return Me.dcSpBeniUsoProm
            End Get
        End Property
        
        Public ReadOnly Property AltreSpDedRicaviColumn() As System.Data.DataColumn
            Get
                ' Returns dcAltreSpDedRicavi.
                Return Me.dcAltreSpDedRicavi
            End Get
        End Property
        
        Public ReadOnly Property SpManutCompColumn() As System.Data.DataColumn
            Get
                ' SpManutComp and SpManutDedEs are two fields, each returned by its own getter.
                Return Me.dcSpManutComp
            End Get
        End Property
        
        Public ReadOnly Property SpManutDedEsColumn() As System.Data.DataColumn
            Get
                ' Returns dcSpManutDedEs.
                Return Me.dcSpManutDedEs
            End Get
        End Property
        
        Public ReadOnly Property NumGGComAutColumn() As System.Data.DataColumn
            Get
                ' Returns dcNumGGComAut. Its DataType, read from the returned object, decides
                ' whether a fractional number can be stored.
                Return Me.dcNumGGComAut
            End Get
        End Property
        
        Public ReadOnly Property FlagDedArt66c5Column() As System.Data.DataColumn
            Get
                ' Returns dcFlagDedArt66c5. The DedForfAut cell returned next is independent of
                ' it.
                Return Me.dcFlagDedArt66c5
            End Get
        End Property
        
        Public ReadOnly Property DedForfAutColumn() As System.Data.DataColumn
            Get
                ' Returns dcDedForfAut.
                Return Me.dcDedForfAut
            End Get
        End Property
        
        Public ReadOnly Property NumGGItaAutColumn() As System.Data.DataColumn
            Get
                ' NumGGItaAut and NumGGIta are two different fields, so a row can hold different
                ' values in each.
                Return Me.dcNumGGItaAut
            End Get
        End Property
        
        Public ReadOnly Property FlagDedRegioneColumn() As System.Data.DataColumn
            Get
                ' Returns dcFlagDedRegione. The paired DedAutoRegione cell is read through its own
                ' accessor.
                Return Me.dcFlagDedRegione
            End Get
        End Property
        
        Public ReadOnly Property DedAutoRegioneColumn() As System.Data.DataColumn
            Get
                ' Returns dcDedAutoRegione.
                Return Me.dcDedAutoRegione
            End Get
        End Property
        
        Public ReadOnly Property NumAutoMotoColumn() As System.Data.DataColumn
            Get
                ' NumAutoMoto and DedAutoMoto are separate cells. Changing the count through this
                ' column does not recompute the other cell.
                Return Me.dcNumAutoMoto
            End Get
        End Property
        
        Public ReadOnly Property DedAutoMotoColumn() As System.Data.DataColumn
            Get
                ' Returns dcDedAutoMoto.
                Return Me.dcDedAutoMoto
            End Get
        End Property
        
        Public ReadOnly Property FlagUlterioreDedColumn() As System.Data.DataColumn
            Get
                ' Returns dcFlagUlterioreDed. UlterioreDedColumn returns a separate field.
                Return Me.dcFlagUlterioreDed
            End Get
        End Property
        
        Public ReadOnly Property UlterioreDedColumn() As System.Data.DataColumn
            Get
                ' Returns dcUlterioreDed.
                Return Me.dcUlterioreDed
            End Get
        End Property
        
        Public ReadOnly Property AltriCompNegDivSuccColumn() As System.Data.DataColumn
            Get
                ' Returns dcAltriCompNegDivSucc.
                Return Me.dcAltriCompNegDivSucc
            End Get
        End Property
        
        Public ReadOnly Property SpPubblicitaColumn() As System.Data.DataColumn
            Get
                ' Returns dcSpPubblicita.
                Return Me.dcSpPubblicita
            End Get
        End Property
        
        Public ReadOnly Property DeduzioneCarburantiColumn() As System.Data.DataColumn
            Get
                ' Returns dcDeduzioneCarburanti.
                Return Me.dcDeduzioneCarburanti
            End Get
        End Property
        
        ''' <summary>
        ''' Downward adjustments use the same Cod/Val naming as the upward ones, and some code
        ''' numbers appear on both sides, such as 02 and 99. Taking VarAumCod02 for VarDimCod02 puts
        ''' the entry on the opposite side of the return with no error raised.
        ''' </summary>
        Public ReadOnly Property VarDimCod02Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod02. A downward code and value are written with two
                ' assignments, one through this column and one through VarDimVal02Column.
                Return Me.dcVarDimCod02
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal02Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal02. Example: storing 80 here leaves VarAumVal02 unchanged,
                ' since the two accessors return different fields.
                Return Me.dcVarDimVal02
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod03Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod03.
                Return Me.dcVarDimCod03
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal03Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal03.
                Return Me.dcVarDimVal03
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod04Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod04.
                Return Me.dcVarDimCod04
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal04Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal04.
                Return Me.dcVarDimVal04
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod05Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod05. The downward group has 05, which the upward group here
                ' does not.
                Return Me.dcVarDimCod05
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal05Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal05.
                Return Me.dcVarDimVal05
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod06Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod06.
                Return Me.dcVarDimCod06
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal06Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal06.
                Return Me.dcVarDimVal06
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod07Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod07.
                Return Me.dcVarDimCod07
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal07Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal07.
                Return Me.dcVarDimVal07
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod08Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod08. TotSpeRappColumn is the next accessor, not one named
                ' VarDimVal08Column.
                Return Me.dcVarDimCod08
            End Get
        End Property
        
        ''' <summary>
        ''' This named column sits among the VarDim pairs. It is a separate column from them.
        ''' </summary>
        Public ReadOnly Property TotSpeRappColumn() As System.Data.DataColumn
            Get
                ' Returns dcTotSpeRapp. Its stored value does not follow SpeRappDed100 or any
                ' other column through this getter.
                Return Me.dcTotSpeRapp
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod09Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod09.
                Return Me.dcVarDimCod09
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal09Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal09.
                Return Me.dcVarDimVal09
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod10Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod10.
                Return Me.dcVarDimCod10
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal10Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal10.
                Return Me.dcVarDimVal10
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod11Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod11.
                Return Me.dcVarDimCod11
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal11Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal11.
                Return Me.dcVarDimVal11
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod12Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod12.
                Return Me.dcVarDimCod12
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal12Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal12.
                Return Me.dcVarDimVal12
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod13Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod13.
                Return Me.dcVarDimCod13
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal13Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal13.
                Return Me.dcVarDimVal13
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod14Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod14. The accessors after it are FlagIrapVirtuale10Column and
                ' IrapVirtuale10Column.
                Return Me.dcVarDimCod14
            End Get
        End Property
        
        ''' <summary>
        ''' The flag and the amount are separate columns. Reading the amount does not consult the
        ''' flag.
        ''' </summary>
        Public ReadOnly Property FlagIrapVirtuale10Column() As System.Data.DataColumn
            Get
                ' Returns dcFlagIrapVirtuale10. Readers check row.IsNull here before they
                ' interpret the flag.
                Return Me.dcFlagIrapVirtuale10
            End Get
        End Property
        
        Public ReadOnly Property IrapVirtuale10Column() As System.Data.DataColumn
            Get
                ' Returns dcIrapVirtuale10.
                Return Me.dcIrapVirtuale10
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod15Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod15. FlagIrapPersDipColumn and IrapDipendenteColumn follow it.
                Return Me.dcVarDimCod15
            End Get
        End Property
        
        ''' <summary>
        ''' This flag and the next column are separate in the same way as the flag and amount above
        ''' it.
        ''' </summary>
        Public ReadOnly Property FlagIrapPersDipColumn() As System.Data.DataColumn
            Get
                ' Returns dcFlagIrapPersDip.
                Return Me.dcFlagIrapPersDip
            End Get
        End Property
        
        Public ReadOnly Property IrapDipendenteColumn() As System.Data.DataColumn
            Get
                ' Returns dcIrapDipendente. The name does not share the FlagIrapPersDip wording,
                ' so a lookup by string must use each exact name.
                Return Me.dcIrapDipendente
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod16Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod16.
                Return Me.dcVarDimCod16
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal16Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal16.
                Return Me.dcVarDimVal16
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod17Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod17.
                Return Me.dcVarDimCod17
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal17Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal17.
                Return Me.dcVarDimVal17
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod19Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod19. No accessor with 18 appears between 17 and 19.
                Return Me.dcVarDimCod19
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal19Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal19.
                Return Me.dcVarDimVal19
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod20Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod20.
                Return Me.dcVarDimCod20
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal20Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal20.
                Return Me.dcVarDimVal20
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod22Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod22.
                Return Me.dcVarDimCod22
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal22Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal22.
                Return Me.dcVarDimVal22
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod23Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod23. ImuDedColumn is the next accessor.
                Return Me.dcVarDimCod23
            End Get
        End Property
        
        Public ReadOnly Property ImuDedColumn() As System.Data.DataColumn
            Get
                ' Returns dcImuDed, a cell of its own that this getter does not relate to
                ' VarDimCod23.
                Return Me.dcImuDed
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod26Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod26.
                Return Me.dcVarDimCod26
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal26Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal26.
                Return Me.dcVarDimVal26
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod27Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod27.
                Return Me.dcVarDimCod27
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal27Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal27.
                Return Me.dcVarDimVal27
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod28Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod28.
                Return Me.dcVarDimCod28
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal28Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal28.
                Return Me.dcVarDimVal28
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod29Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod29.
                Return Me.dcVarDimCod29
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal29Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal29.
                Return Me.dcVarDimVal29
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod34Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod34. The numbering jumps from 29 to 34 here.
                Return Me.dcVarDimCod34
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal34Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal34.
                Return Me.dcVarDimVal34
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod35Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod35.
                Return Me.dcVarDimCod35
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal35Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal35.
                Return Me.dcVarDimVal35
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod36Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod36.
                Return Me.dcVarDimCod36
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal36Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal36.
                Return Me.dcVarDimVal36
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod37Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod37.
                Return Me.dcVarDimCod37
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal37Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal37.
                Return Me.dcVarDimVal37
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod38Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod38.
                Return Me.dcVarDimCod38
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal38Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal38.
                Return Me.dcVarDimVal38
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod40Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod40.
                Return Me.dcVarDimCod40
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal40Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal40.
                Return Me.dcVarDimVal40
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod41Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod41.
                Return Me.dcVarDimCod41
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal41Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal41.
                Return Me.dcVarDimVal41
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod42Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod42.
                Return Me.dcVarDimCod42
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal42Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal42.
                Return Me.dcVarDimVal42
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod43Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod43.
                Return Me.dcVarDimCod43
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal43Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal43.
                Return Me.dcVarDimVal43
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod44Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod44.
                Return Me.dcVarDimCod44
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal44Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal44.
                Return Me.dcVarDimVal44
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod45Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod45.
                Return Me.dcVarDimCod45
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal45Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal45.
                Return Me.dcVarDimVal45
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod46Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod46.
                Return Me.dcVarDimCod46
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal46Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal46.
                Return Me.dcVarDimVal46
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod47Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod47.
                Return Me.dcVarDimCod47
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal47Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal47.
                Return Me.dcVarDimVal47
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod48Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod48.
                Return Me.dcVarDimCod48
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal48Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal48.
                Return Me.dcVarDimVal48
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod49Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod49.
                Return Me.dcVarDimCod49
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal49Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal49.
                Return Me.dcVarDimVal49
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod50Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod50.
                Return Me.dcVarDimCod50
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal50Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal50.
                Return Me.dcVarDimVal50
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod99Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimCod99. It has the same number as VarAumCod99 but is a different
                ' field.
                Return Me.dcVarDimCod99
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal99Column() As System.Data.DataColumn
            Get
                ' Returns dcVarDimVal99. Example: storing 30 here and reading VarAumCod99Column
                ' gives the code cell from the upward group, not 30.
                Return Me.dcVarDimVal99
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other totals, this getter returns the column and does no arithmetic over the
        ''' VarDim columns.
        ''' </summary>
        Public ReadOnly Property TotAltriCompNegColumn() As System.Data.DataColumn
            Get
                ' Example: with 80 in VarDimVal02 and 20 in VarDimVal03, this cell returns its own
                ' stored value, which is 100 only if some code has written 100.
                Return Me.dcTotAltriCompNeg
            End Get
        End Property
        
        Public ReadOnly Property BonusCapColumn() As System.Data.DataColumn
            Get
                ' Returns dcBonusCap.
                Return Me.dcBonusCap
            End Get
        End Property
        
        Public ReadOnly Property PatentBox_c2Column() As System.Data.DataColumn
            Get
                ' Returns dcPatentBox_c2.
                Return Me.dcPatentBox_c2
            End Get
        End Property
        
        Public ReadOnly Property Documentazione_c3Column() As System.Data.DataColumn
            Get
                ' Returns dcDocumentazione_c3.
                Return Me.dcDocumentazione_c3
            End Get
        End Property
        
        Public ReadOnly Property EsenteImpSocC3Column() As System.Data.DataColumn
            Get
                ' EsenteImpSocC3 and EsenteImpSocC4 are two fields, and each suffix names its own
                ' cell.
                Return Me.dcEsenteImpSocC3
            End Get
        End Property
        
        Public ReadOnly Property EsenteImpSocC4Column() As System.Data.DataColumn
            Get
                ' Returns dcEsenteImpSocC4.
                Return Me.dcEsenteImpSocC4
            End Get
        End Property
        
        Public ReadOnly Property ReddDetTOTColumn() As System.Data.DataColumn
            Get
                ' Returns dcReddDetTOT. TOT is in upper case here, as in ReddPart_TOT, and a
                ' lookup by string must match the exact name.
                Return Me.dcReddDetTOT
            End Get
        End Property
        
        ''' <summary>
        ''' Only the column object is returned here. The relation to TotAltriCompNeg and the other
        ''' negative items is not enforced by this accessor.
        ''' </summary>
        Public ReadOnly Property TotCompNegColumn() As System.Data.DataColumn
            Get
                ' Example: with 900 stored in TotAltriCompNeg, reading this column returns this
                ' cell's own stored value, not 900 or any sum that includes it.
                Return Me.dcTotCompNeg
            End Get
        End Property
        
        ''' <summary>
        ''' Like every accessor in this table, this getter only returns the column.
        ''' </summary>
        Public ReadOnly Property DifferenzaColumn() As System.Data.DataColumn
            Get
                ' Returns dcDifferenza. The cell holds whatever was last written into it; no
                ' difference is computed on read.
                Return Me.dcDifferenza
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_c3Column() As System.Data.DataColumn
            Get
                ' Returns dcReddPart_c3.
                Return Me.dcReddPart_c3
            End Get
        End Property
        
        Public ReadOnly Property ReddPart_TOTColumn() As System.Data.DataColumn
            Get
                ' ReddPart_TOT and PerdPart_TOT are two separate cells. A row can hold values in
                ' both.
                Return Me.dcReddPart_TOT
            End Get
        End Property
        
        Public ReadOnly Property PerdPart_TOTColumn() As System.Data.DataColumn
            Get
                ' Returns dcPerdPart_TOT.
                Return Me.dcPerdPart_TOT
            End Get
        End Property
        
        Public ReadOnly Property PerditeNoCompColumn() As System.Data.DataColumn
            Get
                ' Returns dcPerditeNoComp. PerdNoCompIll, PerdNoCompPN and PerditeNoCompPNIll that
                ' follow are separate fields with similar names.
                Return Me.dcPerditeNoComp
            End Get
        End Property
        
        Public ReadOnly Property ReddLordo_c2Column() As System.Data.DataColumn
            Get
                ' Returns dcReddLordo_c2.
                Return Me.dcReddLordo_c2
            End Get
        End Property
        
        Public ReadOnly Property PerdNoCompIllColumn() As System.Data.DataColumn
            Get
                ' Returns dcPerdNoCompIll.
                Return Me.dcPerdNoCompIll
            End Get
        End Property
        
        Public ReadOnly Property PerdNoCompPNColumn() As System.Data.DataColumn
            Get
                ' Returns dcPerdNoCompPN.
                Return Me.dcPerdNoCompPN
            End Get
        End Property
        
        Public ReadOnly Property PerditeNoCompPNIllColumn() As System.Data.DataColumn
            Get
                ' Returns dcPerditeNoCompPNIll. It starts with Perdite while PerdNoCompPN starts
                ' with Perd, so the two are easy to swap when a name is typed.
                Return Me.dcPerditeNoCompPNIll
            End Get
        End Property
        
        Public ReadOnly Property ErogLib_c1Column() As System.Data.DataColumn
            Get
                ' ErogLib_c1 and ErogLib_c2 are two fields, and each getter returns one.
                Return Me.dcErogLib_c1
            End Get
        End Property
        
        Public ReadOnly Property ErogLib_c2Column() As System.Data.DataColumn
            Get
                ' Returns dcErogLib_c2.
                Return Me.dcErogLib_c2
            End Get
        End Property
        
        Public ReadOnly Property ProvEse_c1Column() As System.Data.DataColumn
            Get
                ' ProvEse_c1 and ProvEse_c2 are two separate cells. Neither getter reads the
                ' other.
                Return Me.dcProvEse_c1
            End Get
        End Property
        
        Public ReadOnly Property ProvEse_c2Column() As System.Data.DataColumn
            Get
                ' Returns dcProvEse_c2.
                Return Me.dcProvEse_c2
            End Get
        End Property
        
        Public ReadOnly Property FlagPerdPienaColumn() As System.Data.DataColumn
            Get
                ' Returns dcFlagPerdPiena. Readers test row.IsNull on this column before they
                ' interpret the flag.
                Return Me.dcFlagPerdPiena
            End Get
        End Property
        
        Public ReadOnly Property ReddPerd_EncSpPfColumn() As System.Data.DataColumn
            Get
                ' Returns dcReddPerd_EncSpPf.
                Return Me.dcReddPerd_EncSpPf
            End Get
        End Property
        
        Public ReadOnly Property PerdPNColumn() As System.Data.DataColumn
            Get
                ' Returns dcPerdPN. PerdPN and PerdNoCompPN return different fields.
                Return Me.dcPerdPN
            End Get
        End Property
        
        Public ReadOnly Property PerditeAnnoColumn() As System.Data.DataColumn
            Get
                ' Returns dcPerditeAnno.
                Return Me.dcPerditeAnno
            End Get
        End Property
        
        ''' <summary>
        ''' The _c1, _c2 and _c3 suffixes name three distinct columns. These accessors do not
        ''' combine them into one figure.
        ''' </summary>
        Public ReadOnly Property PerditeComp_c1Column() As System.Data.DataColumn
            Get
                ' Returns dcPerditeComp_c1.
                Return Me.dcPerditeComp_c1
            End Get
        End Property
        
        Public ReadOnly Property PerditeComp_c2Column() As System.Data.DataColumn
            Get
                ' Returns dcPerditeComp_c2.
                Return Me.dcPerditeComp_c2
            End Get
        End Property
        
        Public ReadOnly Property PerditeComp_c3Column() As System.Data.DataColumn
            Get
                ' Returns dcPerditeComp_c3. Example: with 100, 50 and 25 in the three cells,
                ' reading this column gives 25.
                Return Me.dcPerditeComp_c3
            End Get
        End Property
        
        Public ReadOnly Property Reddito_ENC_PFColumn() As System.Data.DataColumn
            Get
                ' Returns dcReddito_ENC_PF. Its casing and underscores differ from
                ' ReddPerd_EncSpPf, which matters only to lookups by string.
                Return Me.dcReddito_ENC_PF
            End Get
        End Property
        
        Public ReadOnly Property RitPrecColumn() As System.Data.DataColumn
            Get
                ' RitPrec and RitProv are the last two accessors. Each returns its own field with
                ' no check.
                Return Me.dcRitPrec
            End Get
        End Property
        
        Public ReadOnly Property RitProvColumn() As System.Data.DataColumn
            Get
                ' Returns dcRitProv. Like every getter above, it returns the field at the moment
                ' of the call, so a caller gets Nothing if dcRitProv holds Nothing.
                Return Me.dcRitProv
            End Get
        End Property
        
    End Class
    
End Class
