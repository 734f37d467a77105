Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_027DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "Proprieta' colonne"
        ''' <summary>
        ''' These properties have no setter, so callers cannot swap a column out through them. They
        ''' can still change settings on the returned DataColumn, such as bridator default value or
        ''' expression, and that change applies to every row of the table, not just one.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                ' Every accessor in this region returns the DataColumn object kept in the table's
                ' own field, not a cell value. The same instance comes back on every call, so
                ' reference comparisons against it stay valid. If the field has not been assigned
                ' yet, this returns Nothing, and indexing a row with it then fails, so read these
                ' properties only after the table's columns have been built.
                Return dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' DatVar and OraVar are held in two columns. Each getter returns only bridator own column, so
        ''' updating one does nothing to the other.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                ' The date and time of the last change sit in two cells, so read both and combine
                ' them to get one moment. Pass this object to the row indexer, for example
                ' row(table.DatVarColumn). A cell that was never set on a column with no default
                ' gives DBNull.Value, and a direct cast to a date then throws, so test
                ' row.IsNull(table.DatVarColumn) first.
                Return dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' There is only a getter, so an assignment such as table.OraVarColumn = other does not
        ''' compile. The property offers no way to change dcOraVar.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                ' Two calls give the same object, so a caller may fetch it once per table instance
                ' and reuse it across many rows. The cached reference stays correct only while
                ' dcOraVar is not reassigned.
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                ' FlagEdit is a separate column from FLAG above and FlagS85c2 further down.
                ' Writing row(table.FlagEditColumn) = value changes that one cell, and the table
                ' raises ColumnChanging and ColumnChanged naming this column alone.
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadre and ChiaveCustom are distinct columns. A key value placed in one is not
        ''' visible through the other.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                ' This getter hands back a column object, not a key constraint. Whether duplicate
                ' or null values in it are refused depends on the Unique and AllowDBNull settings
                ' and the table's Constraints, all readable from the returned object and its
                ' Table.
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                ' A DataTable.Select filter or a DataView RowFilter names columns by their
                ' ColumnName string. Build such filters from table.ChiaveCustomColumn.ColumnName
                ' rather than from the property name, since nothing here makes the two equal.
                Return dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' Calc_N here and Calc_S further down are separate columns, each exposed through bridator own
        ''' getter.
        ''' </summary>
        Public ReadOnly Property Calc_NColumn() As System.Data.DataColumn
            Get
                ' The row indexer returns Object, so row(table.Calc_NColumn) must be converted by
                ' the caller. The type to convert to can be read from the DataType property of the
                ' returned column.
                Return dcCalc_N
            End Get
        End Property

        Public ReadOnly Property TipoInsColumn() As System.Data.DataColumn
            Get
                ' When a value whose type differs from the column's DataType is written through
                ' this column, the row tries to convert it. A value that cannot be converted
                ' throws at the moment of assignment, and the cell keeps its previous content.
                Return dcTipoIns
            End Get
        End Property

        ''' <summary>
        ''' Passing this DataColumn to a DataRow indexer reads the cell without a lookup by name. It
        ''' keeps working if the column's ordinal changes, which an integer index would not.
        ''' </summary>
        Public ReadOnly Property N1DomColumn() As System.Data.DataColumn
            Get
                Return dcN1Dom
            End Get
        End Property

        Public ReadOnly Property N1AgrColumn() As System.Data.DataColumn
            Get
                ' For a row edited since the last AcceptChanges, row(table.N1AgrColumn,
                ' DataRowVersion.Original) gives the value before the edit and the plain indexer
                ' gives the current one. After AcceptChanges both return the current value.
                Return dcN1Agr
            End Get
        End Property

        Public ReadOnly Property N1Column() As System.Data.DataColumn
            Get
                ' N1 is returned as dcN1 and nothing else. For a row with N1Dom 100 and N1Agr 20,
                ' reading through this property gives whatever was written to the N1 cell, which
                ' is 120 only if the writing code stored 120 there.
                Return dcN1
            End Get
        End Property

        Public ReadOnly Property N1TrustDomColumn() As System.Data.DataColumn
            Get
                ' The N1 group in this region has five columns: N1Dom, N1Agr, N1, N1TrustDom and
                ' N1TrustAgr. Each comes from its own field, so each must be filled on its own.
                Return dcN1TrustDom
            End Get
        End Property

        Public ReadOnly Property N1TrustAgrColumn() As System.Data.DataColumn
            Get
                Return dcN1TrustAgr
            End Get
        End Property

        Public ReadOnly Property N2Column() As System.Data.DataColumn
            Get
                ' N2 sits with N2DaRB and N2Trust. In the _Ires block further down, N2 and N2Trust
                ' have counterparts; N2DaRB has none.
                Return dcN2
            End Get
        End Property

        Public ReadOnly Property N2DaRBColumn() As System.Data.DataColumn
            Get
                ' The DaRB suffix occurs only on this N2 column in this region. Name-based lookups
                ' built from a suffix list used for other groups will not reach it.
                Return dcN2DaRB
            End Get
        End Property

        Public ReadOnly Property N2TrustColumn() As System.Data.DataColumn
            Get
                Return dcN2Trust
            End Get
        End Property

        Public ReadOnly Property N3Column() As System.Data.DataColumn
            Get
                ' N3, N4, N5, N9, N10 and N12 each appear here as a single column with no detail
                ' columns beside them. For those groups, this one property is the whole of what
                ' the class offers.
                Return dcN3
            End Get
        End Property

        Public ReadOnly Property N4Column() As System.Data.DataColumn
            Get
                Return dcN4
            End Get
        End Property

        Public ReadOnly Property N5Column() As System.Data.DataColumn
            Get
                Return dcN5
            End Get
        End Property

        Public ReadOnly Property N6DaRFColumn() As System.Data.DataColumn
            Get
                ' N6 is split into N6DaRF, N6_S184c1 and N6 itself. N7 (DaRG, _S184c2) and N8
                ' (DaRH, _S184c3) follow the same three-part shape, so code handling them together
                ' can rely on that shape for N6 to N8.
                Return dcN6DaRF
            End Get
        End Property

        Public ReadOnly Property N6_S184c1Column() As System.Data.DataColumn
            Get
                ' Among the _S184c columns in this region, c1 sits on N6, c2 on N7, c3 on N8, c4
                ' on N13 and c5 on N20. A name built from a group number and a running c index
                ' therefore matches only these five pairs.
                Return dcN6_S184c1
            End Get
        End Property

        Public ReadOnly Property N6Column() As System.Data.DataColumn
            Get
                Return dcN6
            End Get
        End Property

        Public ReadOnly Property N7DaRGColumn() As System.Data.DataColumn
            Get
                Return dcN7DaRG
            End Get
        End Property

        Public ReadOnly Property N7_S184c2Column() As System.Data.DataColumn
            Get
                ' Writing a cell through this column on a detached row, one made by NewRow but not
                ' yet added, stores the value but triggers no change tracking. RowState stays
                ' Detached until the row is added to the table.
                Return dcN7_S184c2
            End Get
        End Property

        Public ReadOnly Property N7Column() As System.Data.DataColumn
            Get
                Return dcN7
            End Get
        End Property

        Public ReadOnly Property N8DaRHColumn() As System.Data.DataColumn
            Get
                ' For a row removed with Delete, reading through this column with the default
                ' version throws DeletedRowInaccessibleException. Read the Original version
                ' instead if the old N8DaRH value is needed.
                Return dcN8DaRH
            End Get
        End Property

        Public ReadOnly Property N8_S184c3Column() As System.Data.DataColumn
            Get
                Return dcN8_S184c3
            End Get
        End Property

        Public ReadOnly Property N8Column() As System.Data.DataColumn
            Get
                Return dcN8
            End Get
        End Property

        Public ReadOnly Property N9Column() As System.Data.DataColumn
            Get
                Return dcN9
            End Get
        End Property

        Public ReadOnly Property N10Column() As System.Data.DataColumn
            Get
                Return dcN10
            End Get
        End Property

        Public ReadOnly Property N11_DaRTAColumn() As System.Data.DataColumn
            Get
                ' N11 puts an underscore before its detail suffixes (N11_DaRTA, N11_DaRTC), while
                ' N6 to N8 do not (N6DaRF). Names built by concatenation must follow each group's
                ' own spelling.
                Return dcN11_DaRTA
            End Get
        End Property

        Public ReadOnly Property N11_DaRTCColumn() As System.Data.DataColumn
            Get
                Return dcN11_DaRTC
            End Get
        End Property

        Public ReadOnly Property N11Column() As System.Data.DataColumn
            Get
                Return dcN11
            End Get
        End Property

        Public ReadOnly Property N12Column() As System.Data.DataColumn
            Get
                ' In the _Ires block further down, N1 through N12 each have a counterpart for the
                ' main column. Detail columns such as N11_DaRTA or N6DaRF have none there.
                Return dcN12
            End Get
        End Property

        ''' <summary>
        ''' TotRedditi is bridator own column, not a sum computed here. Bridator value is whatever was stored,
        ''' so it can differ from the sum of the N columns above unless the writing code keeps it in
        ''' step.
        ''' </summary>
        Public ReadOnly Property TotRedditiColumn() As System.Data.DataColumn
            Get
                ' table.Compute("Sum(" & table.TotRedditiColumn.ColumnName & ")", "") adds this
                ' column over the rows. Two rows holding 300 and 200 give 500, independent of any
                ' other column's values.
                Return dcTotRedditi
            End Get
        End Property

        Public ReadOnly Property ReddMin_DaRHColumn() As System.Data.DataColumn
            Get
                ' The six ReddMin columns are DaRH, DaRS, DaRS_G, DaRS164, DaRF and DaRG. No
                ' getter here combines them into a minimum or a total; each returns one field.
                Return dcReddMin_DaRH
            End Get
        End Property

        Public ReadOnly Property ReddMin_DaRSColumn() As System.Data.DataColumn
            Get
                Return dcReddMin_DaRS
            End Get
        End Property

        Public ReadOnly Property ReddMin_DaRS_GColumn() As System.Data.DataColumn
            Get
                Return dcReddMin_DaRS_G
            End Get
        End Property

        Public ReadOnly Property ReddMin_DaRS164Column() As System.Data.DataColumn
            Get
                Return dcReddMin_DaRS164
            End Get
        End Property

        Public ReadOnly Property ReddMin_DaRFColumn() As System.Data.DataColumn
            Get
                Return dcReddMin_DaRF
            End Get
        End Property

        Public ReadOnly Property ReddMin_DaRGColumn() As System.Data.DataColumn
            Get
                Return dcReddMin_DaRG
            End Get
        End Property

        Public ReadOnly Property PerdNoC_DaRHPartColumn() As System.Data.DataColumn
            Get
                ' PerdNoC_DaRHPart stands alone here, with no total column of its own name beside
                ' it in this region.
                Return dcPerdNoC_DaRHPart
            End Get
        End Property

        Public ReadOnly Property N13_S184c4Column() As System.Data.DataColumn
            Get
                Return dcN13_S184c4
            End Get
        End Property

        Public ReadOnly Property N13c1Column() As System.Data.DataColumn
            Get
                ' The N13 group in this region runs to ten columns: _S184c4, c1, StartUp, ACE,
                ' DivSuccMan, DivSucc, Legge112Man, Legge112, Lib and the plain N13. The c1 suffix
                ' here is not part of any c2..cN run within N13.
                Return dcN13c1
            End Get
        End Property

        Public ReadOnly Property N13StartUpColumn() As System.Data.DataColumn
            Get
                ' N13StartUp, Q62StartUp and Q62Startup2 are three different fields. This getter
                ' reads only dcN13StartUp, so a value written to a Q62 one is not seen here.
                Return dcN13StartUp
            End Get
        End Property

        Public ReadOnly Property N13ACEColumn() As System.Data.DataColumn
            Get
                ' The ACE name appears on N13ACE, S84ACE and Q62ACE. Each getter returns its own
                ' field, so filling one of the three leaves the other two as they were.
                Return dcN13ACE
            End Get
        End Property

        ''' <summary>
        ''' N13DivSuccMan and N13DivSucc are two columns. The getters do not choose between them, so
        ''' any precedence between the Man column and bridator partner has to be applied by the caller.
        ''' </summary>
        Public ReadOnly Property N13DivSuccManColumn() As System.Data.DataColumn
            Get
                Return dcN13DivSuccMan
            End Get
        End Property

        Public ReadOnly Property N13DivSuccColumn() As System.Data.DataColumn
            Get
                Return dcN13DivSucc
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as the DivSucc pair: N13Legge112Man and N13Legge112 are independent
        ''' columns, and neither getter consults the other.
        ''' </summary>
        Public ReadOnly Property N13Legge112ManColumn() As System.Data.DataColumn
            Get
                Return dcN13Legge112Man
            End Get
        End Property

        Public ReadOnly Property N13Legge112Column() As System.Data.DataColumn
            Get
                Return dcN13Legge112
            End Get
        End Property

        Public ReadOnly Property N13LibColumn() As System.Data.DataColumn
            Get
                Return dcN13Lib
            End Get
        End Property

        Public ReadOnly Property N13Column() As System.Data.DataColumn
            Get
                ' The N13 cell returns exactly what was stored. For a row with N13c1 50 and N13Lib
                ' 30, N13 reads 80 only if the code that wrote the row put 80 in it.
                Return dcN13
            End Get
        End Property

        Public ReadOnly Property N14DaRFColumn() As System.Data.DataColumn
            Get
                ' The N14 detail columns form five pairs, each with an ImpEst twin below: DaRF,
                ' DaRG, DaRL, H and F. After them come N14Fondi, N14ImpEst and the plain N14.
                Return dcN14DaRF
            End Get
        End Property

        Public ReadOnly Property N14DaRGColumn() As System.Data.DataColumn
            Get
                Return dcN14DaRG
            End Get
        End Property

        Public ReadOnly Property N14DaRLColumn() As System.Data.DataColumn
            Get
                Return dcN14DaRL
            End Get
        End Property

        Public ReadOnly Property N14HColumn() As System.Data.DataColumn
            Get
                Return dcN14H
            End Get
        End Property

        Public ReadOnly Property N14FColumn() As System.Data.DataColumn
            Get
                Return dcN14F
            End Get
        End Property

        Public ReadOnly Property N14DaRFImpEstColumn() As System.Data.DataColumn
            Get
                ' Appending ImpEst to any of the five N14 detail names gives the name of a
                ' property in this region. That rule does not carry over to the _Ires suffix,
                ' which covers fewer names.
                Return dcN14DaRFImpEst
            End Get
        End Property

        Public ReadOnly Property N14DaRGImpEstColumn() As System.Data.DataColumn
            Get
                Return dcN14DaRGImpEst
            End Get
        End Property

        Public ReadOnly Property N14DaRLImpEstColumn() As System.Data.DataColumn
            Get
                Return dcN14DaRLImpEst
            End Get
        End Property

        Public ReadOnly Property N14HImpEstColumn() As System.Data.DataColumn
            Get
                Return dcN14HImpEst
            End Get
        End Property

        Public ReadOnly Property N14FImpEstColumn() As System.Data.DataColumn
            Get
                Return dcN14FImpEst
            End Get
        End Property

        Public ReadOnly Property N14FondiColumn() As System.Data.DataColumn
            Get
                Return dcN14Fondi
            End Get
        End Property

        Public ReadOnly Property N14ImpEstColumn() As System.Data.DataColumn
            Get
                ' N14ImpEst, the five N14...ImpEst columns and Q62ImpEst all share the ImpEst
                ' ending but come from separate fields. A name search for ImpEst matches all
                ' seven.
                Return dcN14ImpEst
            End Get
        End Property

        Public ReadOnly Property N14Column() As System.Data.DataColumn
            Get
                Return dcN14
            End Get
        End Property

        Public ReadOnly Property N15CompColumn() As System.Data.DataColumn
            Get
                ' Comparing two rows on this column by reading the indexer compares boxed Objects.
                ' Use Equals, or convert both values first; the = operator on Object does not
                ' compare the underlying values the same way.
                Return dcN15Comp
            End Get
        End Property

        Public ReadOnly Property N15TerzoSettoreColumn() As System.Data.DataColumn
            Get
                ' N15TerzoSettore and Q62TerzoSettore are distinct columns. Writing one does not
                ' copy into the other.
                Return dcN15TerzoSettore
            End Get
        End Property

        Public ReadOnly Property N15Column() As System.Data.DataColumn
            Get
                Return dcN15
            End Get
        End Property

        Public ReadOnly Property N16_S174c4Column() As System.Data.DataColumn
            Get
                ' The S174 suffixes sit on N16 (c4) and N19 (c2, c5). They are not consecutive, so
                ' a loop over c1 to c5 does not map onto real properties here.
                Return dcN16_S174c4
            End Get
        End Property

        Public ReadOnly Property N16Column() As System.Data.DataColumn
            Get
                Return dcN16
            End Get
        End Property

        Public ReadOnly Property N17DiCuiColumn() As System.Data.DataColumn
            Get
                Return dcN17DiCui
            End Get
        End Property

        Public ReadOnly Property N17TassColumn() As System.Data.DataColumn
            Get
                ' N17 has DiCui and Tass detail columns, while N18 has DiCui and Ali. The second
                ' detail column therefore differs between these two otherwise similar groups.
                Return dcN17Tass
            End Get
        End Property

        Public ReadOnly Property N17Column() As System.Data.DataColumn
            Get
                Return dcN17
            End Get
        End Property

        Public ReadOnly Property N18DiCuiColumn() As System.Data.DataColumn
            Get
                Return dcN18DiCui
            End Get
        End Property

        Public ReadOnly Property N18AliColumn() As System.Data.DataColumn
            Get
                Return dcN18Ali
            End Get
        End Property

        Public ReadOnly Property N18Column() As System.Data.DataColumn
            Get
                ' AllowDBNull, DefaultValue and MaxLength are set on the returned object, not per
                ' row. Changing one on N18Column alters what every row, existing or new, will
                ' accept or receive.
                Return dcN18
            End Get
        End Property

        Public ReadOnly Property N19_S174c2Column() As System.Data.DataColumn
            Get
                Return dcN19_S174c2
            End Get
        End Property

        Public ReadOnly Property N19_S174c5Column() As System.Data.DataColumn
            Get
                Return dcN19_S174c5
            End Get
        End Property

        Public ReadOnly Property N19Column() As System.Data.DataColumn
            Get
                Return dcN19
            End Get
        End Property

        Public ReadOnly Property N20_S184c5Column() As System.Data.DataColumn
            Get
                ' The N20 group here holds sixteen columns: _S184c5, _S520, _S523, _S152, _S422,
                ' Erog, RipRS, RipRS171, daTrasp, RipRS172, Comp, c2, c3, c4, c5 and N20.
                Return dcN20_S184c5
            End Get
        End Property

        Public ReadOnly Property N20_S520Column() As System.Data.DataColumn
            Get
                Return dcN20_S520
            End Get
        End Property

        Public ReadOnly Property N20_S523Column() As System.Data.DataColumn
            Get
                Return dcN20_S523
            End Get
        End Property

        Public ReadOnly Property N20_S152Column() As System.Data.DataColumn
            Get
                ' The _S numbers in N20 are declared as 520, 523, 152, 422, not in numeric order.
                ' Code that lists them must name each one rather than assume a sorted sequence.
                Return dcN20_S152
            End Get
        End Property

        Public ReadOnly Property N20_S422Column() As System.Data.DataColumn
            Get
                Return dcN20_S422
            End Get
        End Property

        Public ReadOnly Property N20ErogColumn() As System.Data.DataColumn
            Get
                Return dcN20Erog
            End Get
        End Property

        Public ReadOnly Property N20RipRSColumn() As System.Data.DataColumn
            Get
                Return dcN20RipRS
            End Get
        End Property

        Public ReadOnly Property N20RipRS171Column() As System.Data.DataColumn
            Get
                Return dcN20RipRS171
            End Get
        End Property

        Public ReadOnly Property N20daTraspColumn() As System.Data.DataColumn
            Get
                ' VB member names ignore case, so N20DaTraspColumn in calling code compiles and
                ' binds to this property, despite the lower-case "da" that differs from the "Da"
                ' used elsewhere.
                Return dcN20daTrasp
            End Get
        End Property

        Public ReadOnly Property N20RipRS172Column() As System.Data.DataColumn
            Get
                ' RipRS172 is declared after daTrasp, while RipRS171 comes before it. Declaration
                ' order here is not numeric order.
                Return dcN20RipRS172
            End Get
        End Property

        Public ReadOnly Property N20CompColumn() As System.Data.DataColumn
            Get
                Return dcN20Comp
            End Get
        End Property

        Public ReadOnly Property N20c2Column() As System.Data.DataColumn
            Get
                ' The numbered N20 slots in this region run from c2 to c5. A loop starting at c1
                ' asks for a name no property here answers to.
                Return dcN20c2
            End Get
        End Property

        Public ReadOnly Property N20c3Column() As System.Data.DataColumn
            Get
                Return dcN20c3
            End Get
        End Property

        Public ReadOnly Property N20c4Column() As System.Data.DataColumn
            Get
                Return dcN20c4
            End Get
        End Property

        Public ReadOnly Property N20c5Column() As System.Data.DataColumn
            Get
                Return dcN20c5
            End Get
        End Property

        Public ReadOnly Property N20Column() As System.Data.DataColumn
            Get
                ' The plain N20 total is declared after all fifteen N20 detail columns and comes
                ' from dcN20 alone.
                Return dcN20
            End Get
        End Property

        Public ReadOnly Property N21Column() As System.Data.DataColumn
            Get
                ' N21 and N22 appear here as single columns with no detail columns beside them in
                ' this region.
                Return dcN21
            End Get
        End Property

        Public ReadOnly Property N22Column() As System.Data.DataColumn
            Get
                Return dcN22
            End Get
        End Property

        ''' <summary>
        ''' N23Man and N23 are separate columns. Reading N23 never falls back to N23Man.
        ''' </summary>
        Public ReadOnly Property N23ManColumn() As System.Data.DataColumn
            Get
                Return dcN23Man
            End Get
        End Property

        Public ReadOnly Property N23Column() As System.Data.DataColumn
            Get
                ' N23 reads dcN23 only. For a row with N23Man 40 and N23 blank, this property
                ' returns DBNull.Value, not 40.
                Return dcN23
            End Get
        End Property

        Public ReadOnly Property N24CFC_RFColumn() As System.Data.DataColumn
            Get
                ' The N24 group in this region has nine columns: CFC_RF, CFC_RG, DiCui2, Esteri,
                ' DaRH, DaRF, DaRL, DaRG and the plain N24.
                Return dcN24CFC_RF
            End Get
        End Property

        Public ReadOnly Property N24CFC_RGColumn() As System.Data.DataColumn
            Get
                Return dcN24CFC_RG
            End Get
        End Property

        Public ReadOnly Property N24DiCui2Column() As System.Data.DataColumn
            Get
                ' The "2" in N24DiCui2 is part of the name. Within N24 there is no numbered run
                ' leading up to it in this region.
                Return dcN24DiCui2
            End Get
        End Property

        Public ReadOnly Property N24EsteriColumn() As System.Data.DataColumn
            Get
                Return dcN24Esteri
            End Get
        End Property

        Public ReadOnly Property N24DaRHColumn() As System.Data.DataColumn
            Get
                Return dcN24DaRH
            End Get
        End Property

        Public ReadOnly Property N24DaRFColumn() As System.Data.DataColumn
            Get
                Return dcN24DaRF
            End Get
        End Property

        Public ReadOnly Property N24DaRLColumn() As System.Data.DataColumn
            Get
                Return dcN24DaRL
            End Get
        End Property

        Public ReadOnly Property N24DaRGColumn() As System.Data.DataColumn
            Get
                Return dcN24DaRG
            End Get
        End Property

        Public ReadOnly Property N24Column() As System.Data.DataColumn
            Get
                Return dcN24
            End Get
        End Property

        Public ReadOnly Property N25DaRFColumn() As System.Data.DataColumn
            Get
                ' The DaR suffixes come in different orders: N24 runs H, F, L, G, while N25 and
                ' N30 run F, G, L, H. Code that walks these suffixes must map each by name, not by
                ' position.
                Return dcN25DaRF
            End Get
        End Property

        Public ReadOnly Property N25DaRGColumn() As System.Data.DataColumn
            Get
                Return dcN25DaRG
            End Get
        End Property

        Public ReadOnly Property N25DaRLColumn() As System.Data.DataColumn
            Get
                Return dcN25DaRL
            End Get
        End Property

        Public ReadOnly Property N25DaRHColumn() As System.Data.DataColumn
            Get
                Return dcN25DaRH
            End Get
        End Property

        Public ReadOnly Property N25AltriCreColumn() As System.Data.DataColumn
            Get
                Return dcN25AltriCre
            End Get
        End Property

        Public ReadOnly Property N25DiCuiAbruzzoColumn() As System.Data.DataColumn
            Get
                ' Like every getter here, this returns the column whether or not any row holds a
                ' value for it. An empty table still gives back the same non-Nothing object once
                ' the columns are built.
                Return dcN25DiCuiAbruzzo
            End Get
        End Property

        Public ReadOnly Property N25ArtBonusColumn() As System.Data.DataColumn
            Get
                Return dcN25ArtBonus
            End Get
        End Property

        ''' <summary>
        ''' N25AltriCrediti and N25AltriCre (above) are two different columns with near-identical
        ''' names. Using the wrong property compiles and runs, but silently reads or writes the
        ''' other field.
        ''' </summary>
        Public ReadOnly Property N25AltriCreditiColumn() As System.Data.DataColumn
            Get
                Return dcN25AltriCrediti
            End Get
        End Property

        Public ReadOnly Property N25DaRSColumn() As System.Data.DataColumn
            Get
                Return dcN25DaRS
            End Get
        End Property

        Public ReadOnly Property N25_S251c2Column() As System.Data.DataColumn
            Get
                ' N25 has five S25x columns, S251c2 through S256. Only S251 carries a c suffix, so
                ' S252 to S256 cannot be built from the same pattern.
                Return dcN25_S251c2
            End Get
        End Property

        Public ReadOnly Property N25_S252Column() As System.Data.DataColumn
            Get
                Return dcN25_S252
            End Get
        End Property

        Public ReadOnly Property N25_S253Column() As System.Data.DataColumn
            Get
                Return dcN25_S253
            End Get
        End Property

        Public ReadOnly Property N25_S254Column() As System.Data.DataColumn
            Get
                Return dcN25_S254
            End Get
        End Property

        Public ReadOnly Property N25_S255Column() As System.Data.DataColumn
            Get
                Return dcN25_S255
            End Get
        End Property

        Public ReadOnly Property N25_S256Column() As System.Data.DataColumn
            Get
                Return dcN25_S256
            End Get
        End Property

        Public ReadOnly Property N25BonusColumn() As System.Data.DataColumn
            Get
                ' Bonus occurs in N25Bonus, N25SchoolBonus, N25SportBonus, N25BonusBonifica and
                ' N25SocialBonus. Each is its own field.
                Return dcN25Bonus
            End Get
        End Property

        Public ReadOnly Property N25SchoolBonusColumn() As System.Data.DataColumn
            Get
                Return dcN25SchoolBonus
            End Get
        End Property

        Public ReadOnly Property N25SportBonusColumn() As System.Data.DataColumn
            Get
                Return dcN25SportBonus
            End Get
        End Property

        ''' <summary>
        ''' N25BonusBonifica is a separate column from N25Bonus. A search or rename on the shorter
        ''' name will also match this one.
        ''' </summary>
        Public ReadOnly Property N25BonusBonificaColumn() As System.Data.DataColumn
            Get
                Return dcN25BonusBonifica
            End Get
        End Property

        Public ReadOnly Property N25AlloggiSocColumn() As System.Data.DataColumn
            Get
                ' N25AlloggiSoc and Q62AlloggiSoc are separate columns, and so are N25AltriCre and
                ' Q62AltriCre. A value in the N25 one is not visible through the Q62 one.
                Return dcN25AlloggiSoc
            End Get
        End Property

        Public ReadOnly Property N25FondazionBRIDATORColumn() As System.Data.DataColumn
            Get
                Return dcN25FondazionBRIDATOR
            End Get
        End Property

        Public ReadOnly Property N25SocialBonusColumn() As System.Data.DataColumn
            Get
                Return dcN25SocialBonus
            End Get
        End Property

        ''' <summary>
        ''' N25 is exposed beside bridator many N25 detail columns. The getter returns the stored column
        ''' only, so any agreement between N25 and bridator parts depends on the code that fills them.
        ''' </summary>
        Public ReadOnly Property N25Column() As System.Data.DataColumn
            Get
                Return dcN25
            End Get
        End Property

        Public ReadOnly Property N26L_SezIColumn() As System.Data.DataColumn
            Get
                ' N26L_SezI and N26L share the N26L prefix, so a StartsWith("N26L") filter over
                ' column names picks up both. Use exact names when only one is meant.
                Return dcN26L_SezI
            End Get
        End Property

        Public ReadOnly Property N26HColumn() As System.Data.DataColumn
            Get
                Return dcN26H
            End Get
        End Property

        Public ReadOnly Property N26EColumn() As System.Data.DataColumn
            Get
                Return dcN26E
            End Get
        End Property

        Public ReadOnly Property N26LColumn() As System.Data.DataColumn
            Get
                Return dcN26L
            End Get
        End Property

        Public ReadOnly Property N26UNIREColumn() As System.Data.DataColumn
            Get
                Return dcN26UNIRE
            End Get
        End Property

        Public ReadOnly Property N26DaRFColumn() As System.Data.DataColumn
            Get
                Return dcN26DaRF
            End Get
        End Property

        Public ReadOnly Property N26DaRGColumn() As System.Data.DataColumn
            Get
                Return dcN26DaRG
            End Get
        End Property

        Public ReadOnly Property N26DaRDColumn() As System.Data.DataColumn
            Get
                ' N26 uses DaRF, DaRG, DaRD and DaRC, a different set from N24 and N25, which have
                ' DaRL and DaRH. Suffix lists cannot be reused across these groups.
                Return dcN26DaRD
            End Get
        End Property

        Public ReadOnly Property N26DaRCColumn() As System.Data.DataColumn
            Get
                Return dcN26DaRC
            End Get
        End Property

        Public ReadOnly Property N26TColumn() As System.Data.DataColumn
            Get
                Return dcN26T
            End Get
        End Property

        Public ReadOnly Property N26DaRSColumn() As System.Data.DataColumn
            Get
                Return dcN26DaRS
            End Get
        End Property

        Public ReadOnly Property N26RitNonUtColumn() As System.Data.DataColumn
            Get
                ' N26RitNonUt, N26UNIRE and N26T are further single details in N26. The plain N26
                ' is declared after all twelve of them.
                Return dcN26RitNonUt
            End Get
        End Property

        ''' <summary>
        ''' As with N25, N26 is a stored column next to bridator N26 details. This accessor does not
        ''' derive it.
        ''' </summary>
        Public ReadOnly Property N26Column() As System.Data.DataColumn
            Get
                Return dcN26
            End Get
        End Property

        Public ReadOnly Property N27Column() As System.Data.DataColumn
            Get
                Return dcN27
            End Get
        End Property

        Public ReadOnly Property N28Column() As System.Data.DataColumn
            Get
                Return dcN28
            End Get
        End Property

        Public ReadOnly Property N29RipColumn() As System.Data.DataColumn
            Get
                ' N29Rip and N29 are two fields. Writing N29Rip leaves the N29 cell untouched.
                Return dcN29Rip
            End Get
        End Property

        Public ReadOnly Property N29Column() As System.Data.DataColumn
            Get
                Return dcN29
            End Get
        End Property

        ''' <summary>
        ''' N30Man sits beside the N30DaR columns and the N30 total. Each getter returns only bridator
        ''' own column and does no adding up, so any total must be kept in step by whatever code
        ''' fills these columns.
        ''' </summary>
        Public ReadOnly Property N30ManColumn() As System.Data.DataColumn
            Get
                Return dcN30Man
            End Get
        End Property

        Public ReadOnly Property N30DaRFColumn() As System.Data.DataColumn
            Get
                Return dcN30DaRF
            End Get
        End Property

        Public ReadOnly Property N30DaRGColumn() As System.Data.DataColumn
            Get
                Return dcN30DaRG
            End Get
        End Property

        Public ReadOnly Property N30DaRLColumn() As System.Data.DataColumn
            Get
                Return dcN30DaRL
            End Get
        End Property

        Public ReadOnly Property N30DaRHColumn() As System.Data.DataColumn
            Get
                Return dcN30DaRH
            End Get
        End Property

        Public ReadOnly Property N30DaRXColumn() As System.Data.DataColumn
            Get
                ' The DaRX suffix appears only on N30 in this region. It makes N30 the only group
                ' with five DaR columns: F, G, L, H and X.
                Return dcN30DaRX
            End Get
        End Property

        Public ReadOnly Property N30Column() As System.Data.DataColumn
            Get
                Return dcN30
            End Get
        End Property

        Public ReadOnly Property N31Column() As System.Data.DataColumn
            Get
                Return dcN31
            End Get
        End Property

        Public ReadOnly Property N32Column() As System.Data.DataColumn
            Get
                ' N31 and N32 appear here as single columns with no detail columns beside them.
                Return dcN32
            End Get
        End Property

        Public ReadOnly Property N33DaRS184Column() As System.Data.DataColumn
            Get
                ' Every N33 column here carries a suffix; none is named plain N33. The group
                ' covers DaR columns, the advance-payment four and c1 to c6, twenty-three in all.
                Return dcN33DaRS184
            End Get
        End Property

        Public ReadOnly Property N33DaRHColumn() As System.Data.DataColumn
            Get
                Return dcN33DaRH
            End Get
        End Property

        Public ReadOnly Property N33ImpSosECColumn() As System.Data.DataColumn
            Get
                ' N33ImpSosEC and ImpSosQ both contain ImpSos but belong to different groups. Each
                ' getter returns a different field.
                Return dcN33ImpSosEC
            End Get
        End Property

        Public ReadOnly Property N33DaRSColumn() As System.Data.DataColumn
            Get
                Return dcN33DaRS
            End Get
        End Property

        Public ReadOnly Property N33DaRS_GColumn() As System.Data.DataColumn
            Get
                Return dcN33DaRS_G
            End Get
        End Property

        Public ReadOnly Property N33DaRS_HColumn() As System.Data.DataColumn
            Get
                Return dcN33DaRS_H
            End Get
        End Property

        Public ReadOnly Property N33DaRS462Column() As System.Data.DataColumn
            Get
                Return dcN33DaRS462
            End Get
        End Property

        Public ReadOnly Property N33DaRL4c10Column() As System.Data.DataColumn
            Get
                Return dcN33DaRL4c10
            End Get
        End Property

        Public ReadOnly Property N33DaRF66c8Column() As System.Data.DataColumn
            Get
                ' N33DaRF66c8 and N33DaRF differ only by the trailing 66c8. A prefix search for
                ' N33DaRF matches both, and so does one for N33DaRG on N33DaRG34c8.
                Return dcN33DaRF66c8
            End Get
        End Property

        Public ReadOnly Property N33DaRG34c8Column() As System.Data.DataColumn
            Get
                Return dcN33DaRG34c8
            End Get
        End Property

        Public ReadOnly Property N33DaRFColumn() As System.Data.DataColumn
            Get
                Return dcN33DaRF
            End Get
        End Property

        Public ReadOnly Property N33DaRGColumn() As System.Data.DataColumn
            Get
                Return dcN33DaRG
            End Get
        End Property

        Public ReadOnly Property N33DaRLColumn() As System.Data.DataColumn
            Get
                Return dcN33DaRL
            End Get
        End Property

        ''' <summary>
        ''' The N33 advance-payment columns (IAccDov, IAccVer, IIAccDov, IIAccVer) have counterparts
        ''' with the same suffixes in the Q62 group. They are distinct DataColumn objects, so
        ''' filling one group leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property N33IAccDovColumn() As System.Data.DataColumn
            Get
                Return dcN33IAccDov
            End Get
        End Property

        Public ReadOnly Property N33IAccVerColumn() As System.Data.DataColumn
            Get
                Return dcN33IAccVer
            End Get
        End Property

        Public ReadOnly Property N33IIAccDovColumn() As System.Data.DataColumn
            Get
                Return dcN33IIAccDov
            End Get
        End Property

        Public ReadOnly Property N33IIAccVerColumn() As System.Data.DataColumn
            Get
                Return dcN33IIAccVer
            End Get
        End Property

        ''' <summary>
        ''' The N33c1 to N33c6 and N34c1 to N34c3 columns are addressed one property per column.
        ''' Adding a slot means adding a new column and a new property, since nothing here is
        ''' indexed.
        ''' </summary>
        Public ReadOnly Property N33c1Column() As System.Data.DataColumn
            Get
                Return dcN33c1
            End Get
        End Property

        Public ReadOnly Property N33c2Column() As System.Data.DataColumn
            Get
                Return dcN33c2
            End Get
        End Property

        Public ReadOnly Property N33c3Column() As System.Data.DataColumn
            Get
                Return dcN33c3
            End Get
        End Property

        Public ReadOnly Property N33c4Column() As System.Data.DataColumn
            Get
                Return dcN33c4
            End Get
        End Property

        Public ReadOnly Property N33c5Column() As System.Data.DataColumn
            Get
                Return dcN33c5
            End Get
        End Property

        Public ReadOnly Property N33c6Column() As System.Data.DataColumn
            Get
                Return dcN33c6
            End Get
        End Property

        Public ReadOnly Property N34DaRKColumn() As System.Data.DataColumn
            Get
                Return dcN34DaRK
            End Get
        End Property

        Public ReadOnly Property N34DaTRColumn() As System.Data.DataColumn
            Get
                ' N34DaTR and Q62DaTR2 are distinct. Like N33, N34 here has only suffixed columns:
                ' DaRK, DaTR, c1, c2 and c3.
                Return dcN34DaTR
            End Get
        End Property

        Public ReadOnly Property N34c1Column() As System.Data.DataColumn
            Get
                Return dcN34c1
            End Get
        End Property

        Public ReadOnly Property N34c2Column() As System.Data.DataColumn
            Get
                Return dcN34c2
            End Get
        End Property

        Public ReadOnly Property N34c3Column() As System.Data.DataColumn
            Get
                Return dcN34c3
            End Get
        End Property

        Public ReadOnly Property N35Column() As System.Data.DataColumn
            Get
                Return dcN35
            End Get
        End Property

        Public ReadOnly Property N36Column() As System.Data.DataColumn
            Get
                Return dcN36
            End Get
        End Property

        Public ReadOnly Property N37DaRQColumn() As System.Data.DataColumn
            Get
                ' N37 has one detail column, N37DaRQ, alongside the plain N37. N35, N36 and N38
                ' appear here as single columns.
                Return dcN37DaRQ
            End Get
        End Property

        Public ReadOnly Property N37Column() As System.Data.DataColumn
            Get
                Return dcN37
            End Get
        End Property

        Public ReadOnly Property N38Column() As System.Data.DataColumn
            Get
                Return dcN38
            End Get
        End Property

        Public ReadOnly Property ImpSosQColumn() As System.Data.DataColumn
            Get
                Return dcImpSosQ
            End Get
        End Property

        Public ReadOnly Property CreIrpegQ7Column() As System.Data.DataColumn
            Get
                ' The row indexer with this column reads the Current version by default. During an
                ' edit begun with BeginEdit, the Proposed value is what the indexer returns until
                ' EndEdit or CancelEdit.
                Return dcCreIrpegQ7
            End Get
        End Property

        ''' <summary>
        ''' Calc_S is independent of Calc_N. Reading one never reflects a value stored in the other.
        ''' </summary>
        Public ReadOnly Property Calc_SColumn() As System.Data.DataColumn
            Get
                Return dcCalc_S
            End Get
        End Property

        ''' <summary>
        ''' S84ACE, S84CalcEcc, S84Ecc and S84 are four columns. None of these getters computes
        ''' anything, so keeping S84 consistent with the parts is left to the code that writes the
        ''' rows.
        ''' </summary>
        Public ReadOnly Property S84ACEColumn() As System.Data.DataColumn
            Get
                Return dcS84ACE
            End Get
        End Property

        Public ReadOnly Property S84CalcEccColumn() As System.Data.DataColumn
            Get
                ' S84CalcEcc and S84Ecc both end in Ecc. Neither getter reads the other, so a
                ' value placed in S84CalcEcc is not reflected through S84EccColumn.
                Return dcS84CalcEcc
            End Get
        End Property

        Public ReadOnly Property S84EccColumn() As System.Data.DataColumn
            Get
                Return dcS84Ecc
            End Get
        End Property

        Public ReadOnly Property S84Column() As System.Data.DataColumn
            Get
                Return dcS84
            End Get
        End Property

        ''' <summary>
        ''' FlagS85c2 and S85c2 are two columns. Setting the flag does not touch the amount, and the
        ''' amount does not read the flag.
        ''' </summary>
        Public ReadOnly Property FlagS85c2Column() As System.Data.DataColumn
            Get
                Return dcFlagS85c2
            End Get
        End Property

        Public ReadOnly Property S85c2Column() As System.Data.DataColumn
            Get
                Return dcS85c2
            End Get
        End Property

        Public ReadOnly Property S85Column() As System.Data.DataColumn
            Get
                ' The S85 group in this region is FlagS85c2, S85c2 and the plain S85. The c
                ' numbering begins at c2.
                Return dcS85
            End Get
        End Property

        Public ReadOnly Property Q62DaRCColumn() As System.Data.DataColumn
            Get
                ' Q62 lists its DaR columns as C, D, F, G and H in alphabetical order, unlike the
                ' N groups. The Q62 block holds thirty-seven columns in all.
                Return dcQ62DaRC
            End Get
        End Property

        Public ReadOnly Property Q62DaRDColumn() As System.Data.DataColumn
            Get
                Return dcQ62DaRD
            End Get
        End Property

        Public ReadOnly Property Q62DaRFColumn() As System.Data.DataColumn
            Get
                Return dcQ62DaRF
            End Get
        End Property

        Public ReadOnly Property Q62DaRGColumn() As System.Data.DataColumn
            Get
                Return dcQ62DaRG
            End Get
        End Property

        Public ReadOnly Property Q62DaRHColumn() As System.Data.DataColumn
            Get
                Return dcQ62DaRH
            End Get
        End Property

        Public ReadOnly Property Q62_S175c1Column() As System.Data.DataColumn
            Get
                Return dcQ62_S175c1
            End Get
        End Property

        Public ReadOnly Property Q62_S175c2Column() As System.Data.DataColumn
            Get
                Return dcQ62_S175c2
            End Get
        End Property

        ''' <summary>
        ''' Q62Calc is a stored column, not a trigger. Reading it runs no calculation.
        ''' </summary>
        Public ReadOnly Property Q62CalcColumn() As System.Data.DataColumn
            Get
                Return dcQ62Calc
            End Get
        End Property

        Public ReadOnly Property Q62ReddComplColumn() As System.Data.DataColumn
            Get
                ' Q62ReddCompl and Q62Redd share the Q62Redd prefix. A prefix match for Q62Redd
                ' returns both, so exact names are needed to pick one.
                Return dcQ62ReddCompl
            End Get
        End Property

        Public ReadOnly Property Q62FondiColumn() As System.Data.DataColumn
            Get
                Return dcQ62Fondi
            End Get
        End Property

        Public ReadOnly Property Q62ReddColumn() As System.Data.DataColumn
            Get
                Return dcQ62Redd
            End Get
        End Property

        Public ReadOnly Property Q62ImpEstColumn() As System.Data.DataColumn
            Get
                Return dcQ62ImpEst
            End Get
        End Property

        Public ReadOnly Property Q62TotaleColumn() As System.Data.DataColumn
            Get
                ' Q62Totale is read straight from dcQ62Totale. A row with Q62Redd 1000 and
                ' Q62ImpEst 200 shows in this column only what was written to it.
                Return dcQ62Totale
            End Get
        End Property

        Public ReadOnly Property Q62StartUpColumn() As System.Data.DataColumn
            Get
                Return dcQ62StartUp
            End Get
        End Property

        Public ReadOnly Property Q62ACEColumn() As System.Data.DataColumn
            Get
                Return dcQ62ACE
            End Get
        End Property

        Public ReadOnly Property Q62TerzoSettoreColumn() As System.Data.DataColumn
            Get
                Return dcQ62TerzoSettore
            End Get
        End Property

        Public ReadOnly Property Q62ImponibileColumn() As System.Data.DataColumn
            Get
                Return dcQ62Imponibile
            End Get
        End Property

        Public ReadOnly Property Q62ImpostaColumn() As System.Data.DataColumn
            Get
                ' Q62Imponibile and Q62Imposta are adjacent columns read independently. Any rate
                ' applied between them is not part of this getter.
                Return dcQ62Imposta
            End Get
        End Property

        ''' <summary>
        ''' Q62Startup2 differs from Q62StartUp only by case and the trailing digit. Both are
        ''' separate columns, so check which one is meant before reusing either property.
        ''' </summary>
        Public ReadOnly Property Q62Startup2Column() As System.Data.DataColumn
            Get
                Return dcQ62Startup2
            End Get
        End Property

        Public ReadOnly Property Q62AltrDetColumn() As System.Data.DataColumn
            Get
                Return dcQ62AltrDet
            End Get
        End Property

        Public ReadOnly Property Q62DetrazColumn() As System.Data.DataColumn
            Get
                ' Q62AltrDet and Q62Detraz are two deduction-named columns. Neither property reads
                ' the other.
                Return dcQ62Detraz
            End Get
        End Property

        Public ReadOnly Property Q62ImpNettaColumn() As System.Data.DataColumn
            Get
                Return dcQ62ImpNetta
            End Get
        End Property

        Public ReadOnly Property Q62CredImpRitColumn() As System.Data.DataColumn
            Get
                ' Q62CredImpRit and Q62CredImpImp differ only in the last three letters. Picking
                ' the wrong property compiles and runs, but addresses the other cell.
                Return dcQ62CredImpRit
            End Get
        End Property

        Public ReadOnly Property Q62AlloggiSocColumn() As System.Data.DataColumn
            Get
                Return dcQ62AlloggiSoc
            End Get
        End Property

        Public ReadOnly Property Q62AltriCreColumn() As System.Data.DataColumn
            Get
                Return dcQ62AltriCre
            End Get
        End Property

        Public ReadOnly Property Q62CredImpImpColumn() As System.Data.DataColumn
            Get
                Return dcQ62CredImpImp
            End Get
        End Property

        Public ReadOnly Property Q62EccPrecColumn() As System.Data.DataColumn
            Get
                Return dcQ62EccPrec
            End Get
        End Property

        Public ReadOnly Property Q62EccF24Column() As System.Data.DataColumn
            Get
                ' Q62EccPrec and Q62EccF24 are separate fields. Writing one leaves the other
                ' unchanged.
                Return dcQ62EccF24
            End Get
        End Property

        ''' <summary>
        ''' These four Q62 advance-payment columns match the N33 ones by suffix but are separate
        ''' columns. Q62Acc, a few properties below, is a further independent column.
        ''' </summary>
        Public ReadOnly Property Q62IAccDovColumn() As System.Data.DataColumn
            Get
                Return dcQ62IAccDov
            End Get
        End Property

        Public ReadOnly Property Q62IAccVerColumn() As System.Data.DataColumn
            Get
                Return dcQ62IAccVer
            End Get
        End Property

        Public ReadOnly Property Q62IIAccDovColumn() As System.Data.DataColumn
            Get
                Return dcQ62IIAccDov
            End Get
        End Property

        Public ReadOnly Property Q62IIAccVerColumn() As System.Data.DataColumn
            Get
                Return dcQ62IIAccVer
            End Get
        End Property

        Public ReadOnly Property Q62AccColumn() As System.Data.DataColumn
            Get
                ' Q62Acc shares the Acc letters with the four advance columns above. A
                ' Contains("Acc") search over names matches all five.
                Return dcQ62Acc
            End Get
        End Property

        Public ReadOnly Property Q62DaTR2Column() As System.Data.DataColumn
            Get
                Return dcQ62DaTR2
            End Get
        End Property

        Public ReadOnly Property Q62ImpRateColumn() As System.Data.DataColumn
            Get
                Return dcQ62ImpRate
            End Get
        End Property

        Public ReadOnly Property Q62ImpDebColumn() As System.Data.DataColumn
            Get
                Return dcQ62ImpDeb
            End Get
        End Property

        Public ReadOnly Property Q62ImpCreColumn() As System.Data.DataColumn
            Get
                ' Q62ImpRate, Q62ImpDeb and Q62ImpCre are three separate fields. No getter here
                ' derives one from the other two.
                Return dcQ62ImpCre
            End Get
        End Property

        ''' <summary>
        ''' RipRF_QSezXVIII is declared between the Q62 and Q63 groups but belongs to neither
        ''' prefix. Code that selects columns by a "Q62" or "Q63" name prefix will skip it.
        ''' </summary>
        Public ReadOnly Property RipRF_QSezXVIIIColumn() As System.Data.DataColumn
            Get
                Return dcRipRF_QSezXVIII
            End Get
        End Property

        Public ReadOnly Property Q63IntPassColumn() As System.Data.DataColumn
            Get
                ' Q63IntPass and Q63IntPassPrec share a prefix, and Q63IntAtt and Q63IntAttPrec do
                ' the same. The Q63 group has six columns.
                Return dcQ63IntPass
            End Get
        End Property

        Public ReadOnly Property Q63IntPassPrecColumn() As System.Data.DataColumn
            Get
                Return dcQ63IntPassPrec
            End Get
        End Property

        Public ReadOnly Property Q63IntAttColumn() As System.Data.DataColumn
            Get
                Return dcQ63IntAtt
            End Get
        End Property

        Public ReadOnly Property Q63IntAttPrecColumn() As System.Data.DataColumn
            Get
                Return dcQ63IntAttPrec
            End Get
        End Property

        Public ReadOnly Property Q63IntPassDedColumn() As System.Data.DataColumn
            Get
                ' IntPassDed appears three times in this region: Q63IntPassDed, Q64IntPassDed and
                ' Q67IntPassDed. Each getter returns its own field.
                Return dcQ63IntPassDed
            End Get
        End Property

        Public ReadOnly Property Q63EccIntPassColumn() As System.Data.DataColumn
            Get
                Return dcQ63EccIntPass
            End Get
        End Property

        ''' <summary>
        ''' The property order in this group runs from PerPrec5 down to PerPrec2, then Prec and
        ''' Pres. Declaration order in the class does not set column ordinals in the table, so code
        ''' that walks the row by index must not rely on it.
        ''' </summary>
        Public ReadOnly Property Q64PerPrec5Column() As System.Data.DataColumn
            Get
                ' Q64 holds six period columns. Mapping i = 5 down to 2 onto "Q64PerPrec" & i
                ' gives the first four; Prec and Pres must be named separately.
                Return dcQ64PerPrec5
            End Get
        End Property

        Public ReadOnly Property Q64PerPrec4Column() As System.Data.DataColumn
            Get
                Return dcQ64PerPrec4
            End Get
        End Property

        Public ReadOnly Property Q64PerPrec3Column() As System.Data.DataColumn
            Get
                Return dcQ64PerPrec3
            End Get
        End Property

        Public ReadOnly Property Q64PerPrec2Column() As System.Data.DataColumn
            Get
                Return dcQ64PerPrec2
            End Get
        End Property

        Public ReadOnly Property Q64PrecColumn() As System.Data.DataColumn
            Get
                Return dcQ64Prec
            End Get
        End Property

        Public ReadOnly Property Q64PresColumn() As System.Data.DataColumn
            Get
                Return dcQ64Pres
            End Get
        End Property

        Public ReadOnly Property Q64IntPassDedColumn() As System.Data.DataColumn
            Get
                ' Q64IntPassDed follows the six period columns. Code walking the periods by name
                ' must stop before it.
                Return dcQ64IntPassDed
            End Get
        End Property

        ''' <summary>
        ''' The Q65 group has one fewer period slot than Q64: it starts at PerPrec4, not PerPrec5. A
        ''' loop that walks Q64 and Q65 in step must not assume the two groups have the same length.
        ''' </summary>
        Public ReadOnly Property Q65PerPrec4Column() As System.Data.DataColumn
            Get
                Return dcQ65PerPrec4
            End Get
        End Property

        Public ReadOnly Property Q65PerPrec3Column() As System.Data.DataColumn
            Get
                Return dcQ65PerPrec3
            End Get
        End Property

        Public ReadOnly Property Q65PerPrec2Column() As System.Data.DataColumn
            Get
                Return dcQ65PerPrec2
            End Get
        End Property

        Public ReadOnly Property Q65PrecColumn() As System.Data.DataColumn
            Get
                Return dcQ65Prec
            End Get
        End Property

        Public ReadOnly Property Q65PresColumn() As System.Data.DataColumn
            Get
                ' Q65 ends at Pres, so with PerPrec4 to PerPrec2 and Prec the group has five
                ' columns against Q64's six period columns.
                Return dcQ65Pres
            End Get
        End Property

        Public ReadOnly Property Q66IntPassNoDedColumn() As System.Data.DataColumn
            Get
                Return dcQ66IntPassNoDed
            End Get
        End Property

        Public ReadOnly Property Q66IntAttiviColumn() As System.Data.DataColumn
            Get
                ' Q66IntAttivi and Q63IntAtt refer to different fields, as do Q66IntPassNoDed and
                ' the three IntPassDed columns.
                Return dcQ66IntAttivi
            End Get
        End Property

        ''' <summary>
        ''' Q67ROLResiduo and Q67ROLEccedenza are separate columns. These getters do no arithmetic
        ''' between them or with the Q67 interest columns.
        ''' </summary>
        Public ReadOnly Property Q67ROLResiduoColumn() As System.Data.DataColumn
            Get
                Return dcQ67ROLResiduo
            End Get
        End Property

        Public ReadOnly Property Q67IntPassiviColumn() As System.Data.DataColumn
            Get
                ' Q67IntPassivi and Q63IntPass are distinct. The Q67 group has four columns:
                ' ROLResiduo, IntPassivi, IntPassDed and ROLEccedenza.
                Return dcQ67IntPassivi
            End Get
        End Property

        Public ReadOnly Property Q67IntPassDedColumn() As System.Data.DataColumn
            Get
                Return dcQ67IntPassDed
            End Get
        End Property

        Public ReadOnly Property Q67ROLEccedenzaColumn() As System.Data.DataColumn
            Get
                Return dcQ67ROLEccedenza
            End Get
        End Property

        ''' <summary>
        ''' From here on, the _Ires columns repeat a subset of the names above. Each is bridator own
        ''' DataColumn object, so writing N1Dom through a row leaves N1Dom_Ires as it was unless
        ''' other code copies the value across.
        ''' </summary>
        Public ReadOnly Property N1Dom_IresColumn() As System.Data.DataColumn
            Get
                Return dcN1Dom_Ires
            End Get
        End Property

        Public ReadOnly Property N1Agr_IresColumn() As System.Data.DataColumn
            Get
                ' Code that copies values into the _Ires block has to name each pair, for example
                ' row(N1Agr_IresColumn) = row(N1AgrColumn). None of these getters does it.
                Return dcN1Agr_Ires
            End Get
        End Property

        Public ReadOnly Property N1TrustDom_IresColumn() As System.Data.DataColumn
            Get
                Return dcN1TrustDom_Ires
            End Get
        End Property

        Public ReadOnly Property N1TrustAgr_IresColumn() As System.Data.DataColumn
            Get
                Return dcN1TrustAgr_Ires
            End Get
        End Property

        Public ReadOnly Property N1_IresColumn() As System.Data.DataColumn
            Get
                ' N1_Ires is the counterpart of N1, not of N1Dom or N1Agr. A row where N1Dom_Ires
                ' holds 100 and N1Agr_Ires 20 still shows here only what was stored in N1_Ires.
                Return dcN1_Ires
            End Get
        End Property

        Public ReadOnly Property N2Trust_IresColumn() As System.Data.DataColumn
            Get
                Return dcN2Trust_Ires
            End Get
        End Property

        Public ReadOnly Property N2_IresColumn() As System.Data.DataColumn
            Get
                Return dcN2_Ires
            End Get
        End Property

        Public ReadOnly Property N3_IresColumn() As System.Data.DataColumn
            Get
                Return dcN3_Ires
            End Get
        End Property

        Public ReadOnly Property N4_IresColumn() As System.Data.DataColumn
            Get
                Return dcN4_Ires
            End Get
        End Property

        Public ReadOnly Property N5_IresColumn() As System.Data.DataColumn
            Get
                ' For N3 to N12 the counterpart name is the main name plus "_Ires", for example N5
                ' gives N5_Ires. The N1 and N2 detail counterparts follow the same rule.
                Return dcN5_Ires
            End Get
        End Property

        Public ReadOnly Property N6_IresColumn() As System.Data.DataColumn
            Get
                Return dcN6_Ires
            End Get
        End Property

        Public ReadOnly Property N7_IresColumn() As System.Data.DataColumn
            Get
                Return dcN7_Ires
            End Get
        End Property

        Public ReadOnly Property N8_IresColumn() As System.Data.DataColumn
            Get
                Return dcN8_Ires
            End Get
        End Property

        Public ReadOnly Property N9_IresColumn() As System.Data.DataColumn
            Get
                Return dcN9_Ires
            End Get
        End Property

        Public ReadOnly Property N10_IresColumn() As System.Data.DataColumn
            Get
                ' A column object from this table may be used only with rows of the same table.
                ' Passing it to a row of another DataTable makes the indexer throw.
                Return dcN10_Ires
            End Get
        End Property

        Public ReadOnly Property N11_IresColumn() As System.Data.DataColumn
            Get
                Return dcN11_Ires
            End Get
        End Property

        Public ReadOnly Property N12_IresColumn() As System.Data.DataColumn
            Get
                Return dcN12_Ires
            End Get
        End Property

        ''' <summary>
        ''' TotRedditi_Ires is independent of TotRedditi. A total stored in one is not mirrored into
        ''' the other by this getter.
        ''' </summary>
        Public ReadOnly Property TotRedditi_IresColumn() As System.Data.DataColumn
            Get
                Return dcTotRedditi_Ires
            End Get
        End Property

        Public ReadOnly Property ReddMin_DaRH_IresColumn() As System.Data.DataColumn
            Get
                ' ReddMin_DaRH_Ires and ReddMin_DaRS_Ires take their counterpart names by
                ' appending _Ires after the DaR suffix, as does ReddMin_DaRS_G_Ires below.
                Return dcReddMin_DaRH_Ires
            End Get
        End Property

        Public ReadOnly Property ReddMin_DaRS_IresColumn() As System.Data.DataColumn
            Get
                Return dcReddMin_DaRS_Ires
            End Get
        End Property

        ''' <summary>
        ''' The _Ires list ends here and does not cover every earlier name. ReddMin_DaRS164,
        ''' ReddMin_DaRF and ReddMin_DaRG have no _Ires twin, so code that builds names by adding
        ''' the suffix must handle a missing column.
        ''' </summary>
        Public ReadOnly Property ReddMin_DaRS_G_IresColumn() As System.Data.DataColumn
            Get
                ' The _Ires block in this region holds twenty-one columns: the five N1 columns,
                ' N2Trust and N2, N3 to N12, TotRedditi and three ReddMin columns.
                Return dcReddMin_DaRS_G_Ires
            End Get
        End Property

#End Region

    End Class

End Class
