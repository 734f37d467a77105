Partial Public Class ds760_168
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_168DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase

        '-------------------------------------------------------------------------------
        ' Impostazioni e inzializzazioni particolari di _760_168
        ' modificare solo da qui in avanti
        '-------------------------------------------------------------------------------

        Private Sub InitClass()

            ' Builds the whole schema of the table. Columns are added one after another, so each
            ' column's ordinal is bridator place in this sequence: FLAG is 0, DatVar 1, OraVar 2,
            ' FlagEdit 3, ChiavePadre 4, ChiaveCustom 5, CodFis 6, and so on. Any code that reads
            ' columns by index depends on this order. Inserting a column in the middle shifts
            ' every later ordinal, so new columns go after the existing ones. No column gets a
            ' DefaultValue, so a new row holds DBNull in every column except Sys_Identity until a
            ' value is assigned. Every column uses MappingType.Element, so WriteXml writes each
            ' value as a child element of bridator row.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes ADO.NET refuse a longer string with an ArgumentException instead of
            ' cutting it. Here a two-character value fails. An empty string is accepted and is not
            ' the same as DBNull.
            dcFLAG.MaxLength = 1
            ' Columns.Add throws DuplicateNameException when the table already has a column with
            ' the same name. InitClass creates new DataColumn objects under fixed names every time
            ' it runs, so a second call on the same table fails here, at the first Add. It must
            ' therefore run once per table instance. A DataColumn can belong to only one table, so
            ' adding dcFLAG to a second table throws ArgumentException.
            Me.Columns.Add(dcFLAG)

            ' DatVar is text, so the table checks its length but never its content. Select filters
            ' and DataView sorting compare it as a string, one character at a time: "100000" sorts
            ' before "99" because "1" comes before "9". Numeric or calendar order can only come
            ' from code that converts the value first.
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Holds at most six characters. A seven-character value is rejected on assignment, not
            ' shortened.
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            ' OraVar is text as well. "0012" and "12" are different values, so the filter "OraVar
            ' = '12'" does not match a row holding "0012", and callers must agree on padding.
            ' Length counts characters, so "0012" fits and "00120" does not.
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Holds at most four characters. Longer values are rejected on assignment.
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            ' FlagEdit holds one character, like FLAG. DBNull, an empty string and a single
            ' character are three distinct states. The filter "FlagEdit = ''" matches only the
            ' empty string. Rows holding DBNull are found only with "FlagEdit IS NULL", because a
            ' comparison with DBNull is not true.
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            ' ChiavePadre is the first part of the key that is set at the end of InitClass. Until
            ' that constraint exists, it accepts DBNull like any string column. Once it becomes
            ' part of the primary key, its AllowDBNull turns False, so every row needs a value
            ' here before Rows.Add.
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A parent value longer than four characters is refused on assignment, before the key
            ' check runs. Shorter values are kept as given, with no padding, so "1" and "0001"
            ' count as different keys.
            dcChiavePadre.MaxLength = 4
            ' ADO.NET does not read ExtendedProperties, so this "PK" entry is only a marker that
            ' other code may look up. The key rule is enforced only by the Uqc760_168 constraint
            ' at the end of this method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre is ordinal 4. Rows.Find takes the ChiavePadre value first, because key
            ' order follows the array passed to the constraint, not the ordinals. The three key
            ' columns sit at 4, 5 and 376.
            Me.Columns.Add(dcChiavePadre)

            ' ChiaveCustom is the second key part. Key values are compared under the table's
            ' CaseSensitive setting, which is False unless it is set on the table or on its
            ' DataSet. By default "a01" and "A01" count as the same value, so two rows that differ
            ' only in case collide.
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Holds at most three characters. This is the second of the three columns that
            ' Uqc760_168 keeps unique together.
            dcChiaveCustom.MaxLength = 3
            ' ExtendedProperties is a PropertyCollection, a Hashtable keyed by name. Add throws
            ' ArgumentException if "PK" is already present; this column is new, so it is not.
            ' ExtendedProperties("PK") on a column without the marker returns Nothing, not False.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom is ordinal 5 and supplies the second value in a Rows.Find key array.
            Me.Columns.Add(dcChiaveCustom)

            ' CodFis accepts DBNull because it is not a primary-key column. Rows.Find searches
            ' only the key triple. Finding rows by CodFis therefore needs Select, with a filter
            ' such as "CodFis = 'X'", or a DataView sorted on CodFis.
            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Values shorter than eleven characters are kept as given, with no padding. "123" and
            ' "00000000123" are different strings and do not match each other in a filter.
            dcCodFis.MaxLength = 11
            ' This column carries the same "PK" marker but is not among the columns of Uqc760_168.
            ' Two rows that share ChiavePadre, ChiaveCustom and Sys_NumArc collide even if their
            ' CodFis values differ. Two rows that differ in the key triple may share a CodFis. It
            ' holds at most eleven characters.
            dcCodFis.ExtendedProperties.Add("PK", True)
            ' CodFis is ordinal 6. Table.PrimaryKey returns ChiavePadre, ChiaveCustom and
            ' Sys_NumArc, while the "PK" marker sits on ChiavePadre, ChiaveCustom and CodFis. Code
            ' that gathers key columns by the marker gets a different set from code that reads
            ' PrimaryKey.
            Me.Columns.Add(dcCodFis)

            ' Int16, so the accepted range is -32768 to 32767. A value outside that range is
            ' refused when it is assigned.
            Me.dcCalc_GN = New DataColumn("Calc_GN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Calc_GN is ordinal 7, and a value read from it is a boxed Short. Visual Basic checks
            ' integer overflow unless the project removes those checks. Adding 1 to a Short
            ' holding 32767 therefore throws OverflowException, and widening to Integer before the
            ' arithmetic avoids it.
            Me.Columns.Add(dcCalc_GN)

            ' ForzaDati accepts any single character, as FLAG, FlagEdit and OpStraord do. The
            ' table keeps no list of allowed values.
            Me.dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcForzaDati.MaxLength = 1
            Me.Columns.Add(dcForzaDati)

            Me.dcOpStraord = New DataColumn("OpStraord", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOpStraord.MaxLength = 1
            ' ForzaDati and OpStraord take ordinals 8 and 9, just before the first Int64 column at
            ' 10.
            Me.Columns.Add(dcOpStraord)

            ' From here on, most amount columns are Int64 and hold whole numbers only. The only
            ' Decimal columns in the table are the four GN21 advance columns further down.
            Me.dcGN1_DaRF73 = New DataColumn("GN1_DaRF73", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN1_DaRF73 is ordinal 10, the first Int64 column. No column has a default, so on a
            ' new row CType(row("GN1_DaRF73"), Long) throws InvalidCastException because the value
            ' is DBNull. Test row.IsNull("GN1_DaRF73") before converting.
            Me.Columns.Add(dcGN1_DaRF73)

            Me.dcGN1_DaRF = New DataColumn("GN1_DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' DBNull and zero differ here. Compute("Sum(GN1_DaRF)", "") skips DBNull, so rows
            ' holding 100, DBNull and 50 give 150. When every row holds DBNull, the result is
            ' DBNull rather than 0.
            Me.Columns.Add(dcGN1_DaRF)

            Me.dcGN1_DaRS = New DataColumn("GN1_DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A String assigned here is converted: "1500" is stored as the number 1500. Text that
            ' is not a whole number, such as "12.5" or "abc", cannot become an Int64, and the
            ' assignment throws ArgumentException.
            Me.Columns.Add(dcGN1_DaRS)

            Me.dcGN1_DaRN = New DataColumn("GN1_DaRN", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN1_DaRN has a twin, GN1_DaRN_Ires, but GN1_DaRS, added just before it, has none. A
            ' loop that appends "_Ires" to each name must check Columns.Contains first, since
            ' Columns("GN1_DaRS_Ires") returns Nothing.
            Me.Columns.Add(dcGN1_DaRN)

            ' GN1DivSucc and GN1DivSuccCalc are separate columns, so a typed value and a computed
            ' value can be kept side by side. Neither one is derived from the other by the table.
            Me.dcGN1DivSucc = New DataColumn("GN1DivSucc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN1_DaRF73 and GN1_DaRF sit at 10 and 11, with twins at 135 and 136, a gap of 125.
            ' GN1_DaRN and GN1DivSucc sit at 13 and 14, with twins at 137 and 138, a gap of 124.
            ' Twins therefore cannot be reached by adding one fixed offset to an ordinal.
            Me.Columns.Add(dcGN1DivSucc)

            Me.dcGN1DivSuccCalc = New DataColumn("GN1DivSuccCalc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Assigning GN1DivSucc or GN1DivSuccCalc raises ColumnChanging and ColumnChanged on
            ' the table for that one column only. Those events are where code can react when
            ' either value changes; the table itself updates nothing else.
            Me.Columns.Add(dcGN1DivSuccCalc)

            ' GN1Legge112Man and GN1Legge112 are likewise two independent Int64 columns. The table
            ' has no Expression that links them.
            Me.dcGN1Legge112Man = New DataColumn("GN1Legge112Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN1Legge112Man)

            Me.dcGN1Legge112 = New DataColumn("GN1Legge112", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN1Legge112)

            Me.dcGN1c1 = New DataColumn("GN1c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN1c1 has no _Ires twin, while GN1, at ordinal 19, pairs with GN1_Ires at 143.
            ' GN1Lib_Ires, in the _Ires block, has no column without the suffix in this table.
            Me.Columns.Add(dcGN1c1)

            Me.dcGN1 = New DataColumn("GN1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN1)

            Me.dcGN2_DaRF = New DataColumn("GN2_DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN2_DaRF)

            Me.dcGN2 = New DataColumn("GN2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' WriteXml writes an element such as <GN2>1500</GN2> only when the row holds a value.
            ' A DBNull GN2 produces no element, and ReadXml turns an absent element back into
            ' DBNull, not 0.
            Me.Columns.Add(dcGN2)

            Me.dcGN3DaRF = New DataColumn("GN3DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN3DaRF, GN3DaRF68c8, GN3AltreImp and GN3AltriFondi have no _Ires twins. Only GN3c1,
            ' GN3c2 and GN3 are repeated in the _Ires block, at ordinals 146 to 148.
            Me.Columns.Add(dcGN3DaRF)

            Me.dcGN3DaRF68c8 = New DataColumn("GN3DaRF68c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN3DaRF68c8)

            Me.dcGN3AltreImp = New DataColumn("GN3AltreImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN3AltreImp)

            Me.dcGN3AltriFondi = New DataColumn("GN3AltriFondi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Select("GN3AltriFondi > 0") leaves out rows holding DBNull, because a comparison
            ' with DBNull is not true. A filter that should treat DBNull as zero needs a form such
            ' as "IsNull(GN3AltriFondi, 0) = 0".
            Me.Columns.Add(dcGN3AltriFondi)

            Me.dcGN3c1 = New DataColumn("GN3c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN3c1)

            Me.dcGN3c2 = New DataColumn("GN3c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN3c2)

            Me.dcGN3 = New DataColumn("GN3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Long arithmetic in Visual Basic is checked too. Summing values near Int64.MaxValue,
            ' 9,223,372,036,854,775,807, throws OverflowException instead of wrapping round,
            ' unless the project removes integer overflow checks.
            Me.Columns.Add(dcGN3)

            Me.dcGN4DaRF60 = New DataColumn("GN4DaRF60", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' For GN4DaRF60 through GN4_PerdPiena, ordinals 29 to 35, the twins sit 120 positions
            ' later, at 149 to 155. GN4 itself, at 37, has its twin at 156, only 119 later,
            ' because GN4_Ricevuta_Ires is placed elsewhere.
            Me.Columns.Add(dcGN4DaRF60)

            Me.dcGN4DaRF72 = New DataColumn("GN4DaRF72", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN4DaRF72)

            Me.dcGN4_DaRS = New DataColumn("GN4_DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN4_DaRS)

            Me.dcGN4_DaRSPiena = New DataColumn("GN4_DaRSPiena", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN4_DaRSPiena)

            ' Unlike the amounts around it, GN4_Flag is Int16. A value above 32767 is refused even
            ' though bridator neighbours accept far larger numbers.
            Me.dcGN4_Flag = New DataColumn("GN4_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' GN4_Flag is ordinal 33, and GN4_Flag_Ires is 153. The boxed value is an Int16, so
            ' CType(row("GN4_Flag"), Long) converts it. DirectCast(row("GN4_Flag"), Long) throws
            ' InvalidCastException, because DirectCast does not unbox to a different type.
            Me.Columns.Add(dcGN4_Flag)

            Me.dcGN4_DiCui = New DataColumn("GN4_DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN4_DiCui)

            Me.dcGN4_PerdPiena = New DataColumn("GN4_PerdPiena", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN4_PerdPiena)

            Me.dcGN4_Ricevuta = New DataColumn("GN4_Ricevuta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN4_Ricevuta is ordinal 36. Its twin, GN4_Ricevuta_Ires, is added after RipEccedenza
            ' at ordinal 196, outside the GN4 run of the _Ires block.
            Me.Columns.Add(dcGN4_Ricevuta)

            Me.dcGN4 = New DataColumn("GN4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN4)

            Me.dcGN5_PerdNoComp = New DataColumn("GN5_PerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN5_PerdNoComp, GN5_ProvEsenti and GN5, at 38 to 40, have twins at 157 to 159, 119
            ' positions later. The eight GN6 columns keep the same gap and order: 41 to 48 pair
            ' with 160 to 167.
            Me.Columns.Add(dcGN5_PerdNoComp)

            Me.dcGN5_ProvEsenti = New DataColumn("GN5_ProvEsenti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN5_ProvEsenti)

            Me.dcGN5 = New DataColumn("GN5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN5)

            Me.dcGN6DaRF58 = New DataColumn("GN6DaRF58", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN6DaRF58)

            Me.dcGN6NoAssog = New DataColumn("GN6NoAssog", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN6NoAssog)

            Me.dcGN6Prov = New DataColumn("GN6Prov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN6Prov)

            Me.dcGN6Redd = New DataColumn("GN6Redd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN6Redd)

            Me.dcGN6StartUp = New DataColumn("GN6StartUp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN6StartUp)

            Me.dcGN6ACE = New DataColumn("GN6ACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN6ACE)

            Me.dcGN6TerzoSettore = New DataColumn("GN6TerzoSettore", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN6TerzoSettore)

            Me.dcGN6 = New DataColumn("GN6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN6)

            Me.dcGN7DaRX1 = New DataColumn("GN7DaRX1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN7DaRX1 through GN7, plus GN8, GN10, GN11 and its three parts, have no _Ires twins
            ' in this table.
            Me.Columns.Add(dcGN7DaRX1)

            Me.dcGN7EccCNM = New DataColumn("GN7EccCNM", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN7EccCNM)

            Me.dcGN7DaRV = New DataColumn("GN7DaRV", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN7DaRV)

            Me.dcGN7DaRF = New DataColumn("GN7DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN7DaRF)

            Me.dcGN7 = New DataColumn("GN7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Like every Int64 column here, GN7 accepts negative values. The table sets no sign
            ' rule, so -500 is stored as readily as 500.
            Me.Columns.Add(dcGN7)

            Me.dcGN8 = New DataColumn("GN8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN8)

            Me.dcGN10 = New DataColumn("GN10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN10)

            Me.dcGN11 = New DataColumn("GN11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN11)

            Me.dcGN11_RQSezI = New DataColumn("GN11_RQSezI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN11_RQSezI)

            Me.dcGN11_CreIres = New DataColumn("GN11_CreIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Changing a value on a row that was loaded or accepted moves its RowState to
            ' Modified. The previous value stays readable through row("GN11_CreIres",
            ' DataRowVersion.Original) until AcceptChanges is called.
            Me.Columns.Add(dcGN11_CreIres)

            Me.dcGN11_EccIres = New DataColumn("GN11_EccIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN11_EccIres)

            ' TotEcc_III is an Int64 total while NumMod_III is an Int16 count. Copying a total
            ' into the count column fails once the total exceeds 32767.
            Me.dcTotEcc_III = New DataColumn("TotEcc_III", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotEcc_III)

            Me.dcNumMod_III = New DataColumn("NumMod_III", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod_III)

            Me.dcGN15VocSociale = New DataColumn("GN15VocSociale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN15AltriOneri is the only GN15 column without an _Ires twin. The other eight are
            ' repeated in the _Ires block in a different order, from GN15DaRS_Ires at 168 to
            ' GN15VocSociale_Ires at 175. GN15VocSociale, at ordinal 62, therefore pairs with 175.
            Me.Columns.Add(dcGN15VocSociale)

            Me.dcGN15Erog = New DataColumn("GN15Erog", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN15Erog)

            Me.dcGN15DaRQ62 = New DataColumn("GN15DaRQ62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN15DaRQ62)

            Me.dcGN15DaRQ62c12 = New DataColumn("GN15DaRQ62c12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN15DaRQ62c12)

            Me.dcGN15DaRQ43c11 = New DataColumn("GN15DaRQ43c11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN15DaRQ43c11)

            Me.dcGN15DaRQ43c12 = New DataColumn("GN15DaRQ43c12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN15DaRQ43c12)

            Me.dcGN15DaRS = New DataColumn("GN15DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN15DaRS)

            Me.dcGN15PrecDich = New DataColumn("GN15PrecDich", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN15PrecDich)

            Me.dcGN15AltriOneri = New DataColumn("GN15AltriOneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN15AltriOneri)

            Me.dcGN16TotEne = New DataColumn("GN16TotEne", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN16TotEne and GN16TotSis are ordinals 71 and 72. GN16TotVeicEle and GN16TotElimBarr
            ' share the prefix but are added near the end, at 323 and 333.
            Me.Columns.Add(dcGN16TotEne)

            Me.dcGN16TotSis = New DataColumn("GN16TotSis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN16TotSis)

            ' NumMod_IV is an Int16 count placed among Int64 amounts. Bridator range stops at 32767.
            Me.dcNumMod_IV = New DataColumn("NumMod_IV", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod_IV)

            Me.dcGN17_DaRS = New DataColumn("GN17_DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' None of GN17_DaRS, GN17DaRF, GN17AltriCred or GN17 has an _Ires twin. The GN17
            ' columns that do, GN17_DaRQ43 and GN17_DaRQ62, are added late at 324 and 325, with
            ' twins at 327 and 328.
            Me.Columns.Add(dcGN17_DaRS)

            Me.dcGN17DaRF = New DataColumn("GN17DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN17DaRF)

            Me.dcGN17AltriCred = New DataColumn("GN17AltriCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN17AltriCred)

            Me.dcGN17 = New DataColumn("GN17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN17)

            Me.dcGN18DaRF = New DataColumn("GN18DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The GN18 and GN19 columns, ordinals 78 to 88, have no _Ires twins. A value written
            ' here affects no other column.
            Me.Columns.Add(dcGN18DaRF)

            Me.dcGN18AltriCred = New DataColumn("GN18AltriCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN18AltriCred)

            Me.dcGN18_Abruzzo = New DataColumn("GN18_Abruzzo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN18_Abruzzo)

            Me.dcGN18_AlloggiSoc = New DataColumn("GN18_AlloggiSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN18_AlloggiSoc)

            Me.dcGN18DaRS = New DataColumn("GN18DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN18DaRS)

            Me.dcGN18 = New DataColumn("GN18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN18 is a stored value like every column in this table. All 379 columns are built
            ' with Nothing as their expression, so no total follows its parts by itself.
            Me.Columns.Add(dcGN18)

            Me.dcGN19DaRS = New DataColumn("GN19DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN19DaRS)

            Me.dcGN19DaRF = New DataColumn("GN19DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN19DaRF)

            Me.dcGN19DaRF68 = New DataColumn("GN19DaRF68", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN19DaRF68)

            Me.dcGN19AltreRit = New DataColumn("GN19AltreRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN19AltreRit)

            Me.dcGN19 = New DataColumn("GN19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' DataTable.Merge matches incoming rows on the primary key. A GN19 value from an
            ' incoming row therefore lands on the existing row with the same ChiavePadre,
            ' ChiaveCustom and Sys_NumArc.
            Me.Columns.Add(dcGN19)

            Me.dcGN21DaRK17 = New DataColumn("GN21DaRK17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The GN21 columns run from GN21DaRK17 at 89 to GN21CreRecupero at 103, then the four
            ' Decimal columns at 104 to 107, then GN21Tot at 108. No GN21 column has an _Ires
            ' twin.
            Me.Columns.Add(dcGN21DaRK17)

            Me.dcGN21DaRF = New DataColumn("GN21DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN21DaRF)

            Me.dcGN21DaRK18 = New DataColumn("GN21DaRK18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN21DaRK18)

            Me.dcGN21DaRS462 = New DataColumn("GN21DaRS462", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN21DaRS462)

            Me.dcGN21DaRF68c9 = New DataColumn("GN21DaRF68c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN21DaRF68c9)

            Me.dcGN21DaRL4c10 = New DataColumn("GN21DaRL4c10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN21DaRL4c10)

            Me.dcGN21DaRN22c4 = New DataColumn("GN21DaRN22c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN21DaRN22c4)

            Me.dcGN21Ecc = New DataColumn("GN21Ecc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN21Ecc)

            Me.dcGN21Vers = New DataColumn("GN21Vers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN21Vers)

            Me.dcGN21AccComp = New DataColumn("GN21AccComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN21AccComp)

            Me.dcGN21AccCed = New DataColumn("GN21AccCed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN21AccCed)

            Me.dcGN21_NXSezIX = New DataColumn("GN21_NXSezIX", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN21_NXSezIX)

            Me.dcGN21Riduzione = New DataColumn("GN21Riduzione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN21Riduzione)

            Me.dcGN21RecImpSos = New DataColumn("GN21RecImpSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN21RecImpSos)

            Me.dcGN21CreRecupero = New DataColumn("GN21CreRecupero", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN21CreRecupero is the last Int64 before the Decimal run. Code that walks ordinals
            ' 89 to 108 reading each value as Long must treat 104 to 107 as Decimal instead.
            Me.Columns.Add(dcGN21CreRecupero)

            ' GN21IAccDov, GN21IAccVer, GN21IIAccDov and GN21IIAccVer are the only Decimal columns
            ' in the table. A value such as 1234.56 keeps bridator fraction here, while the Int64
            ' columns, GN21Tot included, hold whole numbers only. Moving a value from one of these
            ' four columns into an Int64 column needs an explicit conversion.
            Me.dcGN21IAccDov = New DataColumn("GN21IAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' CLng on a value from these Decimal columns rounds a half to the even integer: 1234.5
            ' becomes 1234 and 1235.5 becomes 1236. Math.Truncate, or Math.Round with
            ' MidpointRounding.AwayFromZero, gives other results. The conversion chosen decides
            ' what lands in an Int64 column.
            Me.Columns.Add(dcGN21IAccDov)

            Me.dcGN21IAccVer = New DataColumn("GN21IAccVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Decimal keeps the scale of the value assigned. 1234.50 and 1234.5 are equal in
            ' comparisons but print differently.
            Me.Columns.Add(dcGN21IAccVer)

            Me.dcGN21IIAccDov = New DataColumn("GN21IIAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN21IIAccDov)

            Me.dcGN21IIAccVer = New DataColumn("GN21IIAccVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN21IIAccVer)

            ' GN21Tot is Int64, not Decimal like the four columns just above it. It cannot store a
            ' fractional part.
            Me.dcGN21Tot = New DataColumn("GN21Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN21Tot)

            Me.dcGN22AceRes = New DataColumn("GN22AceRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN22AceRes, GN22StartUpRes, GN22DiCuiNoAttr, GN22Ace, GN22StartUp and GN22PlusDet
            ' all have _Ires twins. In the _Ires block, GN22PlusDet_Ires comes before
            ' GN22StartUp_Ires. GN22CampioneIta_Ires and GN22ZES_Ires have no unsuffixed column
            ' here.
            Me.Columns.Add(dcGN22AceRes)

            Me.dcGN22StartUpRes = New DataColumn("GN22StartUpRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN22StartUpRes)

            Me.dcGN22DiCuiNoAttr = New DataColumn("GN22DiCuiNoAttr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN22DiCuiNoAttr)

            Me.dcGN22Ace = New DataColumn("GN22Ace", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN22Ace)

            Me.dcGN22StartUp = New DataColumn("GN22StartUp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN22StartUp)

            Me.dcGN22PlusDet = New DataColumn("GN22PlusDet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN22PlusDet)

            ' TotImpCed_V is an Int64 amount and NumMod_V is an Int16 count. The matching NumSez_V
            ' is added much later in this method, so bridator ordinal is not next to these two.
            Me.dcTotImpCed_V = New DataColumn("TotImpCed_V", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotImpCed_V)

            Me.dcNumMod_V = New DataColumn("NumMod_V", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumMod_V is ordinal 116. NumSez_V, its section-V neighbour by name, is ordinal 184,
            ' after the whole _Ires block.
            Me.Columns.Add(dcNumMod_V)

            ' TotRedEst_VI and TotImpEst_VI are Int64 amounts. NumSez_VI and NumMod_VI are Int16
            ' counts limited to 32767.
            Me.dcTotRedEst_VI = New DataColumn("TotRedEst_VI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Section VI occupies ordinals 117 to 120 and section VII occupies 121 to 124. Each
            ' has two Int64 totals followed by two Int16 counts.
            Me.Columns.Add(dcTotRedEst_VI)

            Me.dcTotImpEst_VI = New DataColumn("TotImpEst_VI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotImpEst_VI)

            Me.dcNumSez_VI = New DataColumn("NumSez_VI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumSez_VI)

            Me.dcNumMod_VI = New DataColumn("NumMod_VI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod_VI)

            ' TotNaz_VII and TotEst_VII are Int64 amounts. NumSez_VII and NumMod_VII are Int16
            ' counts limited to 32767.
            Me.dcTotNaz_VII = New DataColumn("TotNaz_VII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotNaz_VII)

            Me.dcTotEst_VII = New DataColumn("TotEst_VII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotEst_VII)

            Me.dcNumSez_VII = New DataColumn("NumSez_VII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumSez_VII)

            Me.dcNumMod_VII = New DataColumn("NumMod_VII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumMod_VII)

            Me.dcGN35c1 = New DataColumn("GN35c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN35c1 to GN37c2 are six Int64 values at ordinals 125 to 130, in pairs. The third
            ' GN36 part joins much later, at 326.
            Me.Columns.Add(dcGN35c1)

            Me.dcGN35c2 = New DataColumn("GN35c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN35c2)

            Me.dcGN36c1 = New DataColumn("GN36c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN36c1)

            Me.dcGN36c2 = New DataColumn("GN36c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN36c2)

            Me.dcGN37c1 = New DataColumn("GN37c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN37c1)

            Me.dcGN37c2 = New DataColumn("GN37c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN37c2)

            Me.dcS113 = New DataColumn("S113", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S113 is Int64 at ordinal 131. S113ACE and S113CalcEcc (Int16) and S113EcccreIRAP
            ' (Int64) are added later, at 188 to 190.
            Me.Columns.Add(dcS113)

            ' S166c1, S166c2 and S166c3 are three separate values at 132 to 134. The S173 parts
            ' added later are likewise three columns, at 185 to 187.
            Me.dcS166c1 = New DataColumn("S166c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS166c1)

            Me.dcS166c2 = New DataColumn("S166c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS166c2)

            Me.dcS166c3 = New DataColumn("S166c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS166c3)

            ' Columns from here carry an _Ires suffix and repeat names added earlier. Each one is
            ' declared with the same type as bridator counterpart without the suffix: Int64 for amounts
            ' and Int16 for GN4_Flag_Ires. The two sets are independent columns and nothing in the
            ' schema copies values between them.
            Me.dcGN1_DaRF73_Ires = New DataColumn("GN1_DaRF73_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The _Ires block starts here at ordinal 135 and runs to GN22ZES_Ires at 183, 49
            ' columns in all. Not every earlier column has a twin, and a few twins have no earlier
            ' column, so pairing by name must test Columns.Contains.
            Me.Columns.Add(dcGN1_DaRF73_Ires)

            Me.dcGN1_DaRF_Ires = New DataColumn("GN1_DaRF_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN1_DaRF_Ires)

            Me.dcGN1_DaRN_Ires = New DataColumn("GN1_DaRN_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN1_DaRN_Ires)

            Me.dcGN1DivSucc_Ires = New DataColumn("GN1DivSucc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN1DivSucc_Ires)

            Me.dcGN1DivSuccCalc_Ires = New DataColumn("GN1DivSuccCalc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN1DivSuccCalc_Ires)

            Me.dcGN1Legge112Man_Ires = New DataColumn("GN1Legge112Man_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN1Legge112Man_Ires)

            Me.dcGN1Legge112_Ires = New DataColumn("GN1Legge112_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN1Legge112_Ires)

            Me.dcGN1Lib_Ires = New DataColumn("GN1Lib_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN1Lib_Ires has no counterpart without the suffix. It is ordinal 142, between
            ' GN1Legge112_Ires and GN1_Ires.
            Me.Columns.Add(dcGN1Lib_Ires)

            Me.dcGN1_Ires = New DataColumn("GN1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN1_Ires)

            Me.dcGN2_DaRF_Ires = New DataColumn("GN2_DaRF_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN2_DaRF_Ires)

            Me.dcGN2_Ires = New DataColumn("GN2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN2_Ires)

            Me.dcGN3c1_Ires = New DataColumn("GN3c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN3c1_Ires)

            Me.dcGN3c2_Ires = New DataColumn("GN3c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN3c2_Ires)

            Me.dcGN3_Ires = New DataColumn("GN3_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN3_Ires)

            Me.dcGN4DaRF60_Ires = New DataColumn("GN4DaRF60_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN4DaRF60_Ires)

            Me.dcGN4DaRF72_Ires = New DataColumn("GN4DaRF72_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN4DaRF72_Ires)

            Me.dcGN4_DaRS_Ires = New DataColumn("GN4_DaRS_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN4_DaRS_Ires)

            Me.dcGN4_DaRSPiena_Ires = New DataColumn("GN4_DaRSPiena_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN4_DaRSPiena_Ires)

            ' Int16 like GN4_Flag, with the same -32768 to 32767 range.
            Me.dcGN4_Flag_Ires = New DataColumn("GN4_Flag_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN4_Flag_Ires)

            Me.dcGN4_DiCui_Ires = New DataColumn("GN4_DiCui_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN4_DiCui_Ires)

            Me.dcGN4_PerdPiena_Ires = New DataColumn("GN4_PerdPiena_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN4_PerdPiena_Ires)

            Me.dcGN4_Ires = New DataColumn("GN4_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN4_Ires)

            Me.dcGN5_PerdNoComp_Ires = New DataColumn("GN5_PerdNoComp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN5_PerdNoComp_Ires)

            Me.dcGN5_ProvEsenti_Ires = New DataColumn("GN5_ProvEsenti_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN5_ProvEsenti_Ires)

            Me.dcGN5_Ires = New DataColumn("GN5_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN5_Ires)

            Me.dcGN6DaRF58_Ires = New DataColumn("GN6DaRF58_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN6DaRF58_Ires)

            Me.dcGN6NoAssog_Ires = New DataColumn("GN6NoAssog_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN6NoAssog_Ires)

            Me.dcGN6Prov_Ires = New DataColumn("GN6Prov_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN6Prov_Ires)

            Me.dcGN6Redd_Ires = New DataColumn("GN6Redd_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN6Redd_Ires)

            Me.dcGN6StartUp_Ires = New DataColumn("GN6StartUp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN6StartUp_Ires)

            Me.dcGN6ACE_Ires = New DataColumn("GN6ACE_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN6ACE_Ires)

            Me.dcGN6TerzoSettore_Ires = New DataColumn("GN6TerzoSettore_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN6TerzoSettore_Ires)

            Me.dcGN6_Ires = New DataColumn("GN6_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN6_Ires)

            Me.dcGN15DaRS_Ires = New DataColumn("GN15DaRS_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN15DaRS_Ires)

            Me.dcGN15PrecDich_Ires = New DataColumn("GN15PrecDich_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN15PrecDich_Ires)

            Me.dcGN15Erog_Ires = New DataColumn("GN15Erog_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN15Erog_Ires)

            Me.dcGN15DaRQ62_Ires = New DataColumn("GN15DaRQ62_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN15DaRQ62_Ires)

            Me.dcGN15DaRQ62c12_Ires = New DataColumn("GN15DaRQ62c12_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN15DaRQ62c12_Ires)

            Me.dcGN15DaRQ43c11_Ires = New DataColumn("GN15DaRQ43c11_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN15DaRQ43c11_Ires)

            Me.dcGN15DaRQ43c12_Ires = New DataColumn("GN15DaRQ43c12_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN15DaRQ43c12_Ires)

            Me.dcGN15VocSociale_Ires = New DataColumn("GN15VocSociale_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN15VocSociale_Ires)

            Me.dcGN22AceRes_Ires = New DataColumn("GN22AceRes_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN22AceRes_Ires)

            Me.dcGN22StartUpRes_Ires = New DataColumn("GN22StartUpRes_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN22StartUpRes_Ires)

            Me.dcGN22DiCuiNoAttr_Ires = New DataColumn("GN22DiCuiNoAttr_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN22DiCuiNoAttr_Ires)

            Me.dcGN22Ace_Ires = New DataColumn("GN22Ace_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN22Ace_Ires)

            Me.dcGN22PlusDet_Ires = New DataColumn("GN22PlusDet_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN22PlusDet_Ires)

            Me.dcGN22StartUp_Ires = New DataColumn("GN22StartUp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN22StartUp_Ires)

            Me.dcGN22CampioneIta_Ires = New DataColumn("GN22CampioneIta_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN22CampioneIta_Ires and GN22ZES_Ires, at 182 and 183, close the _Ires block.
            ' Neither has a column without the suffix in this table.
            Me.Columns.Add(dcGN22CampioneIta_Ires)

            Me.dcGN22ZES_Ires = New DataColumn("GN22ZES_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN22ZES_Ires)

            ' NumSez_V is added here, after the _Ires block. Bridator ordinal follows the order of
            ' addition, not bridator place among the other section-V columns.
            Me.dcNumSez_V = New DataColumn("NumSez_V", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumSez_V)

            Me.dcS173c1 = New DataColumn("S173c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The three S173 parts sit together at ordinals 185 to 187, right after NumSez_V.
            Me.Columns.Add(dcS173c1)

            Me.dcS173c2 = New DataColumn("S173c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS173c2)

            Me.dcS173c3 = New DataColumn("S173c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS173c3)

            ' S113ACE and S113CalcEcc are Int16, while S113EcccreIRAP, just below, is Int64. They
            ' share a prefix but not a range.
            Me.dcS113ACE = New DataColumn("S113ACE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113ACE)

            Me.dcS113CalcEcc = New DataColumn("S113CalcEcc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113CalcEcc)

            Me.dcS113EcccreIRAP = New DataColumn("S113EcccreIRAP", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS113EcccreIRAP)

            ' GN17_IresDaCE26, GN17_IresAltri and GN17_Totale are three separate Int64 columns.
            ' GN17_Totale is not an Expression column, so it does not update itself when the other
            ' two change.
            Me.dcGN17_IresDaCE26 = New DataColumn("GN17_IresDaCE26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN17_IresDaCE26)

            Me.dcGN17_IresAltri = New DataColumn("GN17_IresAltri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN17_IresAltri)

            Me.dcGN17_Totale = New DataColumn("GN17_Totale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN17_Totale is ordinal 193, after GN17_IresDaCE26 at 191 and GN17_IresAltri at 192.
            Me.Columns.Add(dcGN17_Totale)

            ' Interpello is Int16, unlike the Int64 column that follows it.
            Me.dcInterpello = New DataColumn("Interpello", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcInterpello)

            Me.dcRipEccedenza = New DataColumn("RipEccedenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' RipEccedenza is ordinal 195, just after Interpello at 194.
            Me.Columns.Add(dcRipEccedenza)

            ' GN4_Ricevuta_Ires is added here, apart from the other GN4 _Ires columns. Bridator ordinal
            ' follows this position.
            Me.dcGN4_Ricevuta_Ires = New DataColumn("GN4_Ricevuta_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN4_Ricevuta_Ires)

            ' The columns with a _P suffix are all Int64 amounts. ReddComplNet_P and
            ' CredImpNetto_P are plain stored values, not Expression columns, so they do not
            ' recompute when the other _P columns change.
            Me.dcReddCompl_P = New DataColumn("ReddCompl_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddCompl_P)

            Me.dcCredImp_P = New DataColumn("CredImp_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The sixteen _P columns take ordinals 197 to 212, from ReddCompl_P to EccImp_P.
            ' ReddComplNet_P sits at 201 and CredImpNetto_P at 207.
            Me.Columns.Add(dcCredImp_P)

            Me.dcPerdScomp_P = New DataColumn("PerdScomp_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerdScomp_P)

            Me.dcACEStartLib_P = New DataColumn("ACEStartLib_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcACEStartLib_P)

            Me.dcReddComplNet_P = New DataColumn("ReddComplNet_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddComplNet_P)

            Me.dcEccPrecDic_P = New DataColumn("EccPrecDic_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccPrecDic_P)

            Me.dcEccCompF24_P = New DataColumn("EccCompF24_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccCompF24_P)

            Me.dcEccUtil_P = New DataColumn("EccUtil_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccUtil_P)

            Me.dcEccCons_P = New DataColumn("EccCons_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccCons_P)

            Me.dcOnDetr_P = New DataColumn("OnDetr_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcOnDetr_P)

            Me.dcCredImpNetto_P = New DataColumn("CredImpNetto_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CredImpNetto_P keeps whatever was last assigned to it. On a new row it holds DBNull
            ' until code sets it.
            Me.Columns.Add(dcCredImpNetto_P)

            Me.dcRit_P = New DataColumn("Rit_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRit_P)

            Me.dcAcc_P = New DataColumn("Acc_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAcc_P)

            Me.dcCreImpCons_P = New DataColumn("CreImpCons_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCreImpCons_P)

            Me.dcReddEst_P = New DataColumn("ReddEst_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddEst_P)

            Me.dcEccImp_P = New DataColumn("EccImp_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccImp_P)

            ' Each Tot_S1 column holds the Int64 total for one code, and the codes are not
            ' consecutive. A code that has no column here has nowhere to be stored in this table.
            ' Adding one means adding a new column, at the end of the sequence so existing
            ' ordinals keep their place.
            Me.dcTot_S1_Cod01 = New DataColumn("Tot_S1_Cod01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod01)

            Me.dcTot_S1_Cod02 = New DataColumn("Tot_S1_Cod02", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The first Tot_S1 run holds 105 columns, from Tot_S1_Cod01 at ordinal 213 to
            ' Tot_S1_CodG4 at 317. A name built at run time from a code that has no column, such
            ' as Tot_S1_Cod04, gives Nothing from Columns(...). Check it with Columns.Contains
            ' before use.
            Me.Columns.Add(dcTot_S1_Cod02)

            Me.dcTot_S1_Cod03 = New DataColumn("Tot_S1_Cod03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod03)

            Me.dcTot_S1_Cod05 = New DataColumn("Tot_S1_Cod05", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod05)

            Me.dcTot_S1_Cod06 = New DataColumn("Tot_S1_Cod06", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod06)

            Me.dcTot_S1_Cod09 = New DataColumn("Tot_S1_Cod09", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod09)

            Me.dcTot_S1_CodVS = New DataColumn("Tot_S1_CodVS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Codes mix digits and letters: VS and TS sit between Cod09 and Cod17. Ordinals follow
            ' the order of addition, not any sort of the codes.
            Me.Columns.Add(dcTot_S1_CodVS)

            Me.dcTot_S1_CodTS = New DataColumn("Tot_S1_CodTS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodTS)

            Me.dcTot_S1_Cod17 = New DataColumn("Tot_S1_Cod17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod17)

            Me.dcTot_S1_Cod20 = New DataColumn("Tot_S1_Cod20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod20)

            Me.dcTot_S1_Cod24 = New DataColumn("Tot_S1_Cod24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod24)

            Me.dcTot_S1_Cod28 = New DataColumn("Tot_S1_Cod28", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod28)

            Me.dcTot_S1_Cod34 = New DataColumn("Tot_S1_Cod34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod34)

            Me.dcTot_S1_Cod38 = New DataColumn("Tot_S1_Cod38", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod38)

            Me.dcTot_S1_Cod41 = New DataColumn("Tot_S1_Cod41", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod41)

            Me.dcTot_S1_Cod42 = New DataColumn("Tot_S1_Cod42", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod42)

            Me.dcTot_S1_Cod43 = New DataColumn("Tot_S1_Cod43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod43)

            Me.dcTot_S1_Cod44 = New DataColumn("Tot_S1_Cod44", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod44)

            Me.dcTot_S1_Cod45 = New DataColumn("Tot_S1_Cod45", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod45)

            Me.dcTot_S1_Cod48 = New DataColumn("Tot_S1_Cod48", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod48)

            Me.dcTot_S1_Cod49 = New DataColumn("Tot_S1_Cod49", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod49)

            Me.dcTot_S1_Cod50 = New DataColumn("Tot_S1_Cod50", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod50)

            Me.dcTot_S1_Cod51 = New DataColumn("Tot_S1_Cod51", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod51)

            Me.dcTot_S1_Cod53 = New DataColumn("Tot_S1_Cod53", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod53)

            Me.dcTot_S1_Cod54 = New DataColumn("Tot_S1_Cod54", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod54)

            Me.dcTot_S1_Cod55 = New DataColumn("Tot_S1_Cod55", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod55)

            Me.dcTot_S1_Cod57 = New DataColumn("Tot_S1_Cod57", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod57)

            Me.dcTot_S1_Cod58 = New DataColumn("Tot_S1_Cod58", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod58)

            Me.dcTot_S1_Cod59 = New DataColumn("Tot_S1_Cod59", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod59)

            Me.dcTot_S1_Cod60 = New DataColumn("Tot_S1_Cod60", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod60)

            Me.dcTot_S1_Cod62 = New DataColumn("Tot_S1_Cod62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod62)

            Me.dcTot_S1_Cod63 = New DataColumn("Tot_S1_Cod63", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod63)

            Me.dcTot_S1_Cod69 = New DataColumn("Tot_S1_Cod69", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod69)

            Me.dcTot_S1_Cod70 = New DataColumn("Tot_S1_Cod70", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod70)

            Me.dcTot_S1_Cod71 = New DataColumn("Tot_S1_Cod71", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod71)

            Me.dcTot_S1_Cod72 = New DataColumn("Tot_S1_Cod72", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod72)

            Me.dcTot_S1_Cod73 = New DataColumn("Tot_S1_Cod73", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod73)

            Me.dcTot_S1_Cod74 = New DataColumn("Tot_S1_Cod74", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod74)

            Me.dcTot_S1_Cod75 = New DataColumn("Tot_S1_Cod75", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod75)

            Me.dcTot_S1_Cod77 = New DataColumn("Tot_S1_Cod77", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod77)

            Me.dcTot_S1_Cod78 = New DataColumn("Tot_S1_Cod78", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod78)

            Me.dcTot_S1_Cod80 = New DataColumn("Tot_S1_Cod80", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod80)

            Me.dcTot_S1_Cod81 = New DataColumn("Tot_S1_Cod81", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod81)

            Me.dcTot_S1_Cod85 = New DataColumn("Tot_S1_Cod85", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod85)

            Me.dcTot_S1_Cod86 = New DataColumn("Tot_S1_Cod86", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod86)

            Me.dcTot_S1_Cod87 = New DataColumn("Tot_S1_Cod87", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod87)

            Me.dcTot_S1_Cod88 = New DataColumn("Tot_S1_Cod88", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod88)

            Me.dcTot_S1_Cod89 = New DataColumn("Tot_S1_Cod89", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod89)

            Me.dcTot_S1_Cod90 = New DataColumn("Tot_S1_Cod90", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod90)

            Me.dcTot_S1_Cod93 = New DataColumn("Tot_S1_Cod93", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod93)

            Me.dcTot_S1_Cod94 = New DataColumn("Tot_S1_Cod94", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod94)

            Me.dcTot_S1_Cod96 = New DataColumn("Tot_S1_Cod96", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod96)

            Me.dcTot_S1_CodA1 = New DataColumn("Tot_S1_CodA1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Tot_S1_CodA1 to Tot_S1_CodA9 take ordinals 265 to 273. The B codes follow at 274 to
            ' 278, with B9 right after B4.
            Me.Columns.Add(dcTot_S1_CodA1)

            Me.dcTot_S1_CodA2 = New DataColumn("Tot_S1_CodA2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA2)

            Me.dcTot_S1_CodA3 = New DataColumn("Tot_S1_CodA3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA3)

            Me.dcTot_S1_CodA4 = New DataColumn("Tot_S1_CodA4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA4)

            Me.dcTot_S1_CodA5 = New DataColumn("Tot_S1_CodA5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA5)

            Me.dcTot_S1_CodA6 = New DataColumn("Tot_S1_CodA6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA6)

            Me.dcTot_S1_CodA7 = New DataColumn("Tot_S1_CodA7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA7)

            Me.dcTot_S1_CodA8 = New DataColumn("Tot_S1_CodA8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA8)

            Me.dcTot_S1_CodA9 = New DataColumn("Tot_S1_CodA9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodA9)

            Me.dcTot_S1_CodB1 = New DataColumn("Tot_S1_CodB1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB1)

            Me.dcTot_S1_CodB2 = New DataColumn("Tot_S1_CodB2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB2)

            Me.dcTot_S1_CodB3 = New DataColumn("Tot_S1_CodB3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB3)

            Me.dcTot_S1_CodB4 = New DataColumn("Tot_S1_CodB4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB4)

            Me.dcTot_S1_CodB9 = New DataColumn("Tot_S1_CodB9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodB9)

            Me.dcTot_S1_CodC1 = New DataColumn("Tot_S1_CodC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC1)

            Me.dcTot_S1_CodC2 = New DataColumn("Tot_S1_CodC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC2)

            Me.dcTot_S1_CodC3 = New DataColumn("Tot_S1_CodC3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC3)

            Me.dcTot_S1_CodC4 = New DataColumn("Tot_S1_CodC4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC4)

            Me.dcTot_S1_CodC5 = New DataColumn("Tot_S1_CodC5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC5)

            Me.dcTot_S1_CodC6 = New DataColumn("Tot_S1_CodC6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC6)

            Me.dcTot_S1_CodC7 = New DataColumn("Tot_S1_CodC7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC7)

            Me.dcTot_S1_CodC8 = New DataColumn("Tot_S1_CodC8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC8)

            Me.dcTot_S1_CodC9 = New DataColumn("Tot_S1_CodC9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodC9)

            Me.dcTot_S1_CodD1 = New DataColumn("Tot_S1_CodD1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD1)

            Me.dcTot_S1_CodD2 = New DataColumn("Tot_S1_CodD2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD2)

            Me.dcTot_S1_CodD3 = New DataColumn("Tot_S1_CodD3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD3)

            Me.dcTot_S1_CodD4 = New DataColumn("Tot_S1_CodD4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD4)

            Me.dcTot_S1_CodD5 = New DataColumn("Tot_S1_CodD5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD5)

            Me.dcTot_S1_CodD6 = New DataColumn("Tot_S1_CodD6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD6)

            Me.dcTot_S1_CodD7 = New DataColumn("Tot_S1_CodD7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD7)

            Me.dcTot_S1_CodD8 = New DataColumn("Tot_S1_CodD8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodD8)

            Me.dcTot_S1_CodE1 = New DataColumn("Tot_S1_CodE1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE1)

            Me.dcTot_S1_CodE2 = New DataColumn("Tot_S1_CodE2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE2)

            Me.dcTot_S1_CodE3 = New DataColumn("Tot_S1_CodE3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE3)

            Me.dcTot_S1_CodE4 = New DataColumn("Tot_S1_CodE4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE4)

            Me.dcTot_S1_CodE5 = New DataColumn("Tot_S1_CodE5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE5)

            Me.dcTot_S1_CodE6 = New DataColumn("Tot_S1_CodE6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE6)

            Me.dcTot_S1_CodE7 = New DataColumn("Tot_S1_CodE7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE7)

            Me.dcTot_S1_CodE8 = New DataColumn("Tot_S1_CodE8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE8)

            Me.dcTot_S1_CodE9 = New DataColumn("Tot_S1_CodE9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodE9)

            Me.dcTot_S1_CodF1 = New DataColumn("Tot_S1_CodF1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF1)

            Me.dcTot_S1_CodF2 = New DataColumn("Tot_S1_CodF2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF2)

            Me.dcTot_S1_CodF3 = New DataColumn("Tot_S1_CodF3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF3)

            Me.dcTot_S1_CodF4 = New DataColumn("Tot_S1_CodF4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF4)

            Me.dcTot_S1_CodF5 = New DataColumn("Tot_S1_CodF5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF5)

            Me.dcTot_S1_CodF6 = New DataColumn("Tot_S1_CodF6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF6)

            Me.dcTot_S1_CodF7 = New DataColumn("Tot_S1_CodF7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF7)

            Me.dcTot_S1_CodF8 = New DataColumn("Tot_S1_CodF8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF8)

            Me.dcTot_S1_CodF9 = New DataColumn("Tot_S1_CodF9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodF9)

            Me.dcTot_S1_CodG1 = New DataColumn("Tot_S1_CodG1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG1)

            Me.dcTot_S1_CodG2 = New DataColumn("Tot_S1_CodG2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG2)

            Me.dcTot_S1_CodG3 = New DataColumn("Tot_S1_CodG3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG3)

            Me.dcTot_S1_CodG4 = New DataColumn("Tot_S1_CodG4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Tot_S1_CodG4, at 317, ends the first run. G5, G6 and G8 continue in the second run
            ' at 338 to 340, after other kinds of columns.
            Me.Columns.Add(dcTot_S1_CodG4)

            ' Tot_U26, Tot_U36 and Tot_U406 totals are kept in separate Int64 columns per part.
            ' Tot_U26 has c1 and c2, and Tot_U36 has Int and Cap, rather than one column per code.
            Me.dcTot_U26_c1_Cod23 = New DataColumn("Tot_U26_c1_Cod23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_U26_c1_Cod23)

            Me.dcTot_U26_c2_Cod23 = New DataColumn("Tot_U26_c2_Cod23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Tot_U26 uses two columns, c1 and c2, for the single code 23, and Tot_U36 splits code
            ' 76 into Int and Cap. One code can therefore need more than one column here.
            Me.Columns.Add(dcTot_U26_c2_Cod23)

            Me.dcTot_U36_Int_Cod76 = New DataColumn("Tot_U36_Int_Cod76", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_U36_Int_Cod76)

            Me.dcTot_U36_Cap_Cod76 = New DataColumn("Tot_U36_Cap_Cod76", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_U36_Cap_Cod76)

            Me.dcTot_U406_Cod99 = New DataColumn("Tot_U406_Cod99", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Tot_U406_Cod99, at ordinal 322, closes this run, which starts with Tot_U26_c1_Cod23
            ' at 318.
            Me.Columns.Add(dcTot_U406_Cod99)

            ' Columns from here on come after the first Tot_S1 block. Appending them leaves the
            ' ordinals of every earlier column unchanged.
            Me.dcGN16TotVeicEle = New DataColumn("GN16TotVeicEle", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN16TotVeicEle)

            Me.dcGN17_DaRQ43 = New DataColumn("GN17_DaRQ43", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN17_DaRQ43 and GN17_DaRQ62 are ordinals 324 and 325. Their twins, GN17_DaRQ43_Ires
            ' and GN17_DaRQ62_Ires, follow at 327 and 328, with GN36c3 between them at 326.
            Me.Columns.Add(dcGN17_DaRQ43)

            Me.dcGN17_DaRQ62 = New DataColumn("GN17_DaRQ62", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN17_DaRQ62)

            ' GN36c3 sits here, away from GN36c1 and GN36c2. Bridator ordinal is therefore not next to
            ' theirs.
            Me.dcGN36c3 = New DataColumn("GN36c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN36c3)

            Me.dcGN17_DaRQ43_Ires = New DataColumn("GN17_DaRQ43_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN17_DaRQ43_Ires)

            Me.dcGN17_DaRQ62_Ires = New DataColumn("GN17_DaRQ62_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGN17_DaRQ62_Ires)

            ' The four S291 columns are separate Int64 values. The table does not relate them to
            ' each other.
            Me.dcS291PerPrec3 = New DataColumn("S291PerPrec3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS291PerPrec3)

            Me.dcS291PerPrec2 = New DataColumn("S291PerPrec2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS291PerPrec2)

            Me.dcS291PerPrec = New DataColumn("S291PerPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S291PerPrec3, S291PerPrec2, S291PerPrec and S291Periodo take ordinals 329 to 332, in
            ' that order.
            Me.Columns.Add(dcS291PerPrec)

            Me.dcS291Periodo = New DataColumn("S291Periodo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS291Periodo)

            Me.dcGN16TotElimBarr = New DataColumn("GN16TotElimBarr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' GN16TotElimBarr, at 333, is the last column before the second Tot_S1 run.
            Me.Columns.Add(dcGN16TotElimBarr)

            ' More Tot_S1 codes are appended here, after columns of other kinds. The alphabetical
            ' order of the code names is not the column order: Tot_S1_Cod2H comes after
            ' Tot_S1_CodG4.
            Me.dcTot_S1_Cod2H = New DataColumn("Tot_S1_Cod2H", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod2H)

            Me.dcTot_S1_Cod2L = New DataColumn("Tot_S1_Cod2L", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The second Tot_S1 run holds 42 columns, from Tot_S1_Cod2H at 334 to Tot_S1_CodN6 at
            ' 375. That makes 147 Tot_S1 columns across the two runs.
            Me.Columns.Add(dcTot_S1_Cod2L)

            Me.dcTot_S1_Cod3H = New DataColumn("Tot_S1_Cod3H", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod3H)

            Me.dcTot_S1_Cod3L = New DataColumn("Tot_S1_Cod3L", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_Cod3L)

            Me.dcTot_S1_CodG5 = New DataColumn("Tot_S1_CodG5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG5)

            Me.dcTot_S1_CodG6 = New DataColumn("Tot_S1_CodG6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG6)

            Me.dcTot_S1_CodG8 = New DataColumn("Tot_S1_CodG8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodG8)

            Me.dcTot_S1_CodH1 = New DataColumn("Tot_S1_CodH1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH1)

            Me.dcTot_S1_CodH3 = New DataColumn("Tot_S1_CodH3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH3)

            Me.dcTot_S1_CodH4 = New DataColumn("Tot_S1_CodH4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH4)

            Me.dcTot_S1_CodH5 = New DataColumn("Tot_S1_CodH5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH5)

            Me.dcTot_S1_CodH8 = New DataColumn("Tot_S1_CodH8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH8)

            Me.dcTot_S1_CodH9 = New DataColumn("Tot_S1_CodH9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodH9)

            Me.dcTot_S1_CodI1 = New DataColumn("Tot_S1_CodI1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI1)

            Me.dcTot_S1_CodI2 = New DataColumn("Tot_S1_CodI2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI2)

            Me.dcTot_S1_CodI4 = New DataColumn("Tot_S1_CodI4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI4)

            Me.dcTot_S1_CodI5 = New DataColumn("Tot_S1_CodI5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI5)

            Me.dcTot_S1_CodI7 = New DataColumn("Tot_S1_CodI7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI7)

            Me.dcTot_S1_CodI8 = New DataColumn("Tot_S1_CodI8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI8)

            Me.dcTot_S1_CodI9 = New DataColumn("Tot_S1_CodI9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodI9)

            Me.dcTot_S1_CodL1 = New DataColumn("Tot_S1_CodL1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL1)

            Me.dcTot_S1_CodL2 = New DataColumn("Tot_S1_CodL2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL2)

            Me.dcTot_S1_CodL3 = New DataColumn("Tot_S1_CodL3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL3)

            Me.dcTot_S1_CodL4 = New DataColumn("Tot_S1_CodL4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL4)

            Me.dcTot_S1_CodL5 = New DataColumn("Tot_S1_CodL5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL5)

            Me.dcTot_S1_CodL6 = New DataColumn("Tot_S1_CodL6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL6)

            Me.dcTot_S1_CodL7 = New DataColumn("Tot_S1_CodL7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL7)

            Me.dcTot_S1_CodL8 = New DataColumn("Tot_S1_CodL8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL8)

            Me.dcTot_S1_CodL9 = New DataColumn("Tot_S1_CodL9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodL9)

            Me.dcTot_S1_CodM1 = New DataColumn("Tot_S1_CodM1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM1)

            Me.dcTot_S1_CodM2 = New DataColumn("Tot_S1_CodM2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM2)

            Me.dcTot_S1_CodM3 = New DataColumn("Tot_S1_CodM3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM3)

            Me.dcTot_S1_CodM4 = New DataColumn("Tot_S1_CodM4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM4)

            Me.dcTot_S1_CodM5 = New DataColumn("Tot_S1_CodM5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM5)

            Me.dcTot_S1_CodM8 = New DataColumn("Tot_S1_CodM8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM8)

            Me.dcTot_S1_CodM9 = New DataColumn("Tot_S1_CodM9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodM9)

            Me.dcTot_S1_CodN1 = New DataColumn("Tot_S1_CodN1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN1)

            Me.dcTot_S1_CodN2 = New DataColumn("Tot_S1_CodN2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN2)

            Me.dcTot_S1_CodN3 = New DataColumn("Tot_S1_CodN3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN3)

            Me.dcTot_S1_CodN4 = New DataColumn("Tot_S1_CodN4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN4)

            Me.dcTot_S1_CodN5 = New DataColumn("Tot_S1_CodN5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN5)

            Me.dcTot_S1_CodN6 = New DataColumn("Tot_S1_CodN6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTot_S1_CodN6)


            ' Holds at most three characters. This is the third column of the Uqc760_168 key,
            ' together with ChiavePadre and ChiaveCustom.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc is the last value in a key array even though the other two key columns
            ' come far earlier. Find(New Object() {"0001", "A01", "001"}) returns the matching
            ' row, or Nothing when no row has that triple. A one-element array throws, because the
            ' key has three columns.
            dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc is ordinal 376, after both Tot_S1 runs. It and the two Sys columns that
            ' follow are the last three of the table's 379 columns.
            Me.Columns.Add(dcSys_NumArc)


            ' Sys_Identity is generated by the DataTable itself when a row is added. With seed 1
            ' and step 1, the first three rows get 1, 2 and 3. Numbers are not reused after a row
            ' is deleted. If a row arrives with a larger value, such as 50, the next generated
            ' value continues from there at 51.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' DBNull is refused, but AutoIncrement fills the value on every new row, so callers
            ' need not set it.
            dcSys_Identity.AllowDBNull = False
            ' AutoIncrement fills the value, but no constraint makes it unique. A caller that
            ' assigns 5 to two rows keeps both, and Rows.Find cannot search by it because it is
            ' not in the key.
            dcSys_Identity.AutoIncrement = True
            ' The counter belongs to this table instance. A second table built by InitClass starts
            ' again at 1, so rows copied between two such tables can bring equal Sys_Identity
            ' values together.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)


            ' Sys_NumDic has no default and refuses DBNull. A row that reaches Rows.Add without a
            ' value here throws NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False is checked when the row enters the table and on every later
            ' assignment. Setting row("Sys_NumDic") = DBNull.Value on a row already in the table
            ' also throws NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is ordinal 378, the last column. Columns.Count is 379 once InitClass
            ' returns.
            Me.Columns.Add(dcSys_NumDic)


            ' Makes ChiavePadre, ChiaveCustom and Sys_NumArc together the table's primary key (the
            ' third argument is True). It must come after all three columns are added, because a
            ' constraint on columns that are not in the table throws. A DataTable allows only one
            ' primary key, so a second primary-key constraint on this table is refused. For
            ' example, the key triples ("0001", "A01", "001") and ("0001", "A01", "002") can
            ' coexist, but a second row with ("0001", "A01", "001") throws ConstraintException.
            ' CodFis is not part of this key.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_168", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

    End Class

End Class
