Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.SqlClient
Imports System.Exception
Imports System.Xml.XPath

Partial Public Class ds760_029
    Inherits DataSetBase

    Partial Public Class _760_029DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the full column set of this table, one column per field, in a fixed order. Each
        ''' column's position in Columns follows the order of the Add calls, so code that reads by
        ''' ordinal depends on this sequence. Inserting or moving a column shifts every later index.
        ''' Every name must be unique in the table, so running this twice on the same instance
        ''' throws DuplicateNameException at the first repeated name. The names are also the element
        ''' names used when the table is written to or read from XML, so renaming a column breaks
        ''' existing XML.
        ''' </summary>
        Private Sub InitClass()

            ' Passing Nothing as the expression makes this a stored column, not a computed one.
            ' MappingType.Element writes it as a child element in XML. The same arguments are used
            ' for every column below.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is checked whenever a value is assigned. A value longer than one
            ' character, such as "AB", is rejected with an ArgumentException rather than cut
            ' short. An empty string and DBNull are both accepted.
            dcFLAG.MaxLength = 1
            ' FLAG is the first column added here. If Columns is empty when InitClass starts, FLAG
            ' takes ordinal 0, and the ordinals quoted in the comments below count from it. The
            ' method makes 587 Add calls in all, so the last column, Sys_NumDic, ends at ordinal
            ' 586. Appending a new column just before the constraint line leaves every existing
            ' ordinal unchanged. Placing it inside a group instead raises the index of every
            ' column added after it.
            Me.Columns.Add(dcFLAG)


            ' Holds at most 6 characters. Only the length is checked: content and format are not
            ' validated here.
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The limit is set before the Add, so it is already in force when the column joins the
            ' table. With six characters allowed, "ABCDEF" is stored and "ABCDEFG" is refused at
            ' the moment of assignment.
            dcDatVar.MaxLength = 6
            ' DatVar takes ordinal 1. It is a String column, so sorting or filtering on it in a
            ' DataView compares text character by character, not as numbers or calendar values.
            Me.Columns.Add(dcDatVar)


            ' Holds at most 4 characters. As with DatVar, only the length is checked.
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            ' OraVar takes ordinal 2, directly after DatVar. Code that reads the two text columns
            ' by position can take ordinals 1 and 2 together.
            Me.Columns.Add(dcOraVar)


            ' Single-character text like FLAG: a second character is rejected, not truncated.
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' FlagEdit, like FLAG, has no DefaultValue, so a new row holds DBNull.Value here until
            ' something is assigned. A DirectCast of that field to String throws
            ' InvalidCastException rather than returning an empty string.
            dcFlagEdit.MaxLength = 1
            ' FlagEdit takes ordinal 3. It closes the run of four String columns at ordinals 0 to
            ' 3 that sit ahead of the key parts.
            Me.Columns.Add(dcFlagEdit)


            ' First part of the three-column unique key built at the end of this method. The
            ' 4-character limit applies to every value that takes part in key comparisons.
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The cap applies at assignment, so a five-character ChiavePadre fails with
            ' ArgumentException before any uniqueness check runs. A length problem and a duplicate
            ' key therefore surface as two different exception types.
            dcChiavePadre.MaxLength = 4
            ' ExtendedProperties only stores metadata on the column, and ADO.NET does not act on
            ' it. The key that is actually enforced is the constraint added at the end of this
            ' method. That constraint also includes Sys_NumArc, which carries no such entry, so
            ' code that finds key columns by reading this property sees two of the three.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre takes ordinal 4 and ChiaveCustom follows at 5. The third key part,
            ' Sys_NumArc, is added near the end at ordinal 584, so the three key columns are not
            ' contiguous and cannot be read as one range by position.
            Me.Columns.Add(dcChiavePadre)


            ' Second key part. It has the same 3-character limit as Sys_NumArc, which makes up the
            ' third part.
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' With ChiavePadre capped at four characters, this column at three and Sys_NumArc at
            ' three, a full key spans at most ten characters across its three parts.
            dcChiaveCustom.MaxLength = 3
            ' Same metadata-only marker as on ChiavePadre. Removing it does not change uniqueness
            ' checks.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom takes ordinal 5. Uniqueness covers the three parts together, so a
            ' repeated ChiaveCustom value is allowed as long as ChiavePadre or Sys_NumArc differs
            ' on that row.
            Me.Columns.Add(dcChiaveCustom)


            ' Int16 holds -32768 to 32767. A value outside that range cannot be stored, so these
            ' small-integer columns are not interchangeable with the Int64 amount columns.
            dcCalc_N = New System.Data.DataColumn("Calc_N", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Calc_N takes ordinal 6. Assigning 40000 here fails because the value cannot be
            ' converted to Int16, while the same number is accepted by any Int64 column below.
            ' Calc_Ires, added at ordinal 303, is also Int16.
            Me.Columns.Add(dcCalc_N)


            ' Int16 like Calc_N, with the same range limit.
            dcTipoIns = New System.Data.DataColumn("TipoIns", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' TipoIns takes ordinal 7 and is the last column before the long Int64 run. No column
            ' named TipoIns_Ires is added anywhere in this method.
            Me.Columns.Add(dcTipoIns)


            ' This begins the long run of Int64 amount columns. They hold whole numbers only, up
            ' to about 9.2 × 10^18 in either direction. Figures that need a fractional part use
            ' the Decimal columns further down.
            dcN1DaRF66 = New System.Data.DataColumn("N1DaRF66", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' No DefaultValue is set on this or any other amount column in the method, so a fresh
            ' row holds DBNull.Value here, not zero. Code that sums these columns must treat
            ' DBNull as empty, because CLng on DBNull.Value throws InvalidCastException. N1DaRF66
            ' takes ordinal 8, and its _Ires counterpart sits at 304.
            Me.Columns.Add(dcN1DaRF66)


            dcN1DaRF = New System.Data.DataColumn("N1DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRF takes ordinal 9, and N1DaRF_Ires sits at 305. For the first four N1 columns,
            ' the base ordinal and the _Ires ordinal differ by a fixed 296.
            Me.Columns.Add(dcN1DaRF)


            dcN1DaRF73 = New System.Data.DataColumn("N1DaRF73", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRF73 takes ordinal 10, and N1DaRF73_Ires sits at 306, keeping the 296 offset.
            Me.Columns.Add(dcN1DaRF73)


            dcN1DaRJ = New System.Data.DataColumn("N1DaRJ", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRJ takes ordinal 11. It is the last N1 column whose _Ires counterpart (307)
            ' keeps the 296 offset.
            Me.Columns.Add(dcN1DaRJ)


            dcN1DaRS = New System.Data.DataColumn("N1DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRS takes ordinal 12 and has no _Ires counterpart. The offset to the _Ires set
            ' therefore drops from 296 to 295 after it: N1DaRH7c2 at 13 pairs with N1DaRH7c2_Ires
            ' at 308.
            Me.Columns.Add(dcN1DaRS)


            dcN1DaRH7c2 = New System.Data.DataColumn("N1DaRH7c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Here c2 is added before c1, and the _Ires set keeps the same order at 308 and 309.
            ' The pair can therefore be read by the same relative positions in both sets.
            Me.Columns.Add(dcN1DaRH7c2)


            dcN1DaRH7c1 = New System.Data.DataColumn("N1DaRH7c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRH7c1 takes ordinal 14, and its _Ires partner is at 309, still 295 apart.
            Me.Columns.Add(dcN1DaRH7c1)


            dcN1DaRH8 = New System.Data.DataColumn("N1DaRH8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRH8 takes ordinal 15. The _Ires column in the matching slot, at 310, keeps the
            ' 295 offset.
            Me.Columns.Add(dcN1DaRH8)


            dcN1DaRS184c6 = New System.Data.DataColumn("N1DaRS184c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRS184c6 takes ordinal 16 and, like N1DaRS, has no _Ires column. The offset
            ' shrinks again: N1DivSuccMan at 17 pairs with 311, a gap of 294.
            Me.Columns.Add(dcN1DaRS184c6)


            dcN1DivSuccMan = New System.Data.DataColumn("N1DivSuccMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' In both the DivSucc and the Legge112 pairs, the Man variant is added before the
            ' plain one. The _Ires set repeats that order at 311 to 314.
            Me.Columns.Add(dcN1DivSuccMan)


            dcN1DivSucc = New System.Data.DataColumn("N1DivSucc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DivSucc takes ordinal 18, and N1DivSucc_Ires sits at 312.
            Me.Columns.Add(dcN1DivSucc)


            dcN1Legge112Man = New System.Data.DataColumn("N1Legge112Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1Legge112Man takes ordinal 19, and its _Ires partner is at 313.
            Me.Columns.Add(dcN1Legge112Man)


            dcN1Legge112 = New System.Data.DataColumn("N1Legge112", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1Legge112 takes ordinal 20, and its _Ires partner is at 314.
            Me.Columns.Add(dcN1Legge112)


            dcN1Lib = New System.Data.DataColumn("N1Lib", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1Lib takes ordinal 21 and is the last N1 component before the group column.
            ' N1Lib_Ires sits at 315.
            Me.Columns.Add(dcN1Lib)


            ' N1 is added after the columns whose names start with N1. Other numbered groups
            ' follow the same pattern: the component columns come first, then the column named by
            ' the bare prefix.
            dcN1 = New System.Data.DataColumn("N1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1 takes ordinal 22, after fourteen N1-prefixed components at 8 to 21. Its _Ires
            ' partner, N1_Ires, is at 316 after twelve components. Selecting this group by a name
            ' prefix such as "N1" also catches N10 to N19 and their _Ires columns, so a group
            ' filter needs more than StartsWith on the bare prefix.
            Me.Columns.Add(dcN1)


            dcN2DaRF66 = New System.Data.DataColumn("N2DaRF66", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The N2 group is four columns at 23 to 26, with N2 last. All four have _Ires
            ' counterparts in the same order at 317 to 320, a constant offset of 294.
            Me.Columns.Add(dcN2DaRF66)


            dcN2DaRF = New System.Data.DataColumn("N2DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N2DaRF takes ordinal 24, and N2DaRF_Ires sits at 318.
            Me.Columns.Add(dcN2DaRF)


            dcN2DaRJ = New System.Data.DataColumn("N2DaRJ", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N2DaRJ takes ordinal 25, and N2DaRJ_Ires sits at 319.
            Me.Columns.Add(dcN2DaRJ)


            dcN2 = New System.Data.DataColumn("N2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N2 takes ordinal 26, and N2_Ires sits at 320.
            Me.Columns.Add(dcN2)


            dcN3DiCuiTrasp = New System.Data.DataColumn("N3DiCuiTrasp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The N3 group starts at ordinal 27 with ten components at 27 to 36, followed by N3 at
            ' 37. Only the last three of these, N3Limit, N3ImpEst and N3, get _Ires counterparts.
            Me.Columns.Add(dcN3DiCuiTrasp)


            dcN3_H18c1 = New System.Data.DataColumn("N3_H18c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N3_H18c1 takes ordinal 28. N3 names mix forms with and without an underscore after
            ' the prefix. A pattern that expects "N3_" finds N3_H18c1, N3_L4c3, N3_F68c8, N3_H23,
            ' N3_L4c9, N3_AltreImp and N3_Ires, but misses N3DiCuiTrasp, N3FondiCom, N3Limit and
            ' N3ImpEst.
            Me.Columns.Add(dcN3_H18c1)


            dcN3_L4c3 = New System.Data.DataColumn("N3_L4c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N3_L4c3 takes ordinal 29. The L4 stem recurs later in N13_DaRL4, N14_DaRL4,
            ' N19_DaRL4 and N22_DaRL4, so a search on "L4" crosses groups.
            Me.Columns.Add(dcN3_L4c3)


            dcN3FondiCom = New System.Data.DataColumn("N3FondiCom", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N3FondiCom takes ordinal 30. It has no _Ires counterpart.
            Me.Columns.Add(dcN3FondiCom)


            dcN3_F68c8 = New System.Data.DataColumn("N3_F68c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N3_F68c8 takes ordinal 31.
            Me.Columns.Add(dcN3_F68c8)


            dcN3_H23 = New System.Data.DataColumn("N3_H23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N3_H23 takes ordinal 32.
            Me.Columns.Add(dcN3_H23)


            dcN3_L4c9 = New System.Data.DataColumn("N3_L4c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N3_L4c9 takes ordinal 33. It differs from N3_L4c3 at ordinal 29 only in its final
            ' digit, so name lookups must use the full name.
            Me.Columns.Add(dcN3_L4c9)


            dcN3_AltreImp = New System.Data.DataColumn("N3_AltreImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N3_AltreImp takes ordinal 34 and is the last N3 component without an _Ires partner.
            Me.Columns.Add(dcN3_AltreImp)


            dcN3Limit = New System.Data.DataColumn("N3Limit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N3Limit takes ordinal 35. Its partner N3Limit_Ires sits at 321, 286 positions later.
            Me.Columns.Add(dcN3Limit)


            dcN3ImpEst = New System.Data.DataColumn("N3ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N3ImpEst takes ordinal 36, and N3ImpEst_Ires sits at 322. Q62ImpEst at 245 uses the
            ' same suffix in another group.
            Me.Columns.Add(dcN3ImpEst)


            dcN3 = New System.Data.DataColumn("N3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N3 takes ordinal 37, and N3_Ires sits at 323, keeping the 286 offset.
            Me.Columns.Add(dcN3)


            dcN4DaRF60 = New System.Data.DataColumn("N4DaRF60", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The N4 group runs from ordinal 38 to 44, seven columns with N4 last. Its _Ires
            ' version also has seven columns, at 324 to 330, but two of them are swapped.
            Me.Columns.Add(dcN4DaRF60)


            dcN4DaRF72 = New System.Data.DataColumn("N4DaRF72", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N4DaRF72 takes ordinal 39, and N4DaRF72_Ires sits at 325.
            Me.Columns.Add(dcN4DaRF72)


            dcN4DiCui = New System.Data.DataColumn("N4DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N4DiCui takes ordinal 40, third in its group. N4DiCui_Ires sits at 327, fourth in
            ' its group, so a fixed base-to-_Ires offset breaks for these two columns.
            Me.Columns.Add(dcN4DiCui)


            ' One Int16 column in a group of Int64 amounts. It cannot hold values above 32767,
            ' unlike bridator neighbours.
            dcN4Con = New System.Data.DataColumn("N4Con", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' N4Con takes ordinal 41, and N4Con_Ires sits at 326, one ordinal before where the 286
            ' offset would put it.
            Me.Columns.Add(dcN4Con)


            dcN4PerdPiena = New System.Data.DataColumn("N4PerdPiena", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N4PerdPiena takes ordinal 42. From here to N4 the 286 offset holds again: 42 pairs
            ' with 328. Q62PerdPiena at 249 reuses the suffix.
            Me.Columns.Add(dcN4PerdPiena)


            dcN4Ricevuta = New System.Data.DataColumn("N4Ricevuta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N4Ricevuta takes ordinal 43, and N4Ricevuta_Ires sits at 329.
            Me.Columns.Add(dcN4Ricevuta)


            dcN4 = New System.Data.DataColumn("N4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N4 takes ordinal 44, and N4_Ires sits at 330.
            Me.Columns.Add(dcN4)


            dcN5_daRA52c10 = New System.Data.DataColumn("N5_daRA52c10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The N5 group spans twelve columns, from 45 to 56. N5 itself sits at 52 and is not
            ' last: four more N5 columns follow, so here the bare name does not close the group.
            Me.Columns.Add(dcN5_daRA52c10)


            dcN5_daRA = New System.Data.DataColumn("N5_daRA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5_daRA takes ordinal 46, and N5_daRA_Ires sits at 332. N5 names use a lowercase
            ' "da", unlike the "Da" of most other groups.
            Me.Columns.Add(dcN5_daRA)


            dcN5_daRB = New System.Data.DataColumn("N5_daRB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5_daRB takes ordinal 47, and N5_daRB_Ires sits at 333.
            Me.Columns.Add(dcN5_daRB)


            dcN5_daRT = New System.Data.DataColumn("N5_daRT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5_daRT takes ordinal 48 and has no _Ires counterpart.
            Me.Columns.Add(dcN5_daRT)


            dcN5_daRL = New System.Data.DataColumn("N5_daRL", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5_daRL takes ordinal 49 and also has no _Ires column. The _Ires group instead opens
            ' with N5_daRH_Ires at 331, a name that has no base column at all.
            Me.Columns.Add(dcN5_daRL)


            dcN5PerdNoComp = New System.Data.DataColumn("N5PerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5PerdNoComp takes ordinal 50, and its _Ires partner is at 334.
            Me.Columns.Add(dcN5PerdNoComp)


            dcN5PerdEsenti = New System.Data.DataColumn("N5PerdEsenti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5PerdEsenti takes ordinal 51, and its _Ires partner is at 335.
            Me.Columns.Add(dcN5PerdEsenti)


            dcN5 = New System.Data.DataColumn("N5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5 takes ordinal 52, and N5_Ires sits at 336. From here to N5RimbOneri, base and
            ' _Ires ordinals differ by 284.
            Me.Columns.Add(dcN5)


            dcN5ReddNetto = New System.Data.DataColumn("N5ReddNetto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5ReddNetto takes ordinal 53, and its _Ires partner is at 337.
            Me.Columns.Add(dcN5ReddNetto)


            dcN5_RH = New System.Data.DataColumn("N5_RH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5_RH takes ordinal 54, and N5_RH_Ires sits at 338. It is a different column from
            ' N5_daRH_Ires at 331, even though the names overlap.
            Me.Columns.Add(dcN5_RH)


            dcN5AltriRedd = New System.Data.DataColumn("N5AltriRedd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5AltriRedd takes ordinal 55, and its _Ires partner is at 339.
            Me.Columns.Add(dcN5AltriRedd)


            dcN5RimbOneri = New System.Data.DataColumn("N5RimbOneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5RimbOneri takes ordinal 56, and its _Ires partner is at 340. N11RimbOneri at 101
            ' shares the suffix in a different group.
            Me.Columns.Add(dcN5RimbOneri)


            dcN6DaRH14 = New System.Data.DataColumn("N6DaRH14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The N6 group has nineteen columns, from 57 to 75. N6 itself sits at 68, with seven
            ' more N6 columns after it.
            Me.Columns.Add(dcN6DaRH14)


            dcN6DaRH9 = New System.Data.DataColumn("N6DaRH9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6DaRH9 takes ordinal 58. Its counterpart N6DaRH9_Ires sits at 576, 518 positions
            ' later and outside the _Ires run.
            Me.Columns.Add(dcN6DaRH9)


            dcN6DaRF58 = New System.Data.DataColumn("N6DaRF58", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6DaRF58 takes ordinal 59, and its _Ires partner is at 342.
            Me.Columns.Add(dcN6DaRF58)


            dcN6DaRF63 = New System.Data.DataColumn("N6DaRF63", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6DaRF63 takes ordinal 60, and its _Ires partner is at 343.
            Me.Columns.Add(dcN6DaRF63)


            dcN6DaRS = New System.Data.DataColumn("N6DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6DaRS takes ordinal 61 and has no _Ires column. The same holds for N6DaRS113c16_RS,
            ' N6DaRS113c16_RF, N6DaRS174, N6DiCui and N6DaImposte. N6Ese_Ires, by contrast, has no
            ' base column.
            Me.Columns.Add(dcN6DaRS)


            dcN6DaRS113c16_RS = New System.Data.DataColumn("N6DaRS113c16_RS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6DaRS113c16_RS takes ordinal 62. It and the next column share their stem and differ
            ' only in the last two letters, so a lookup by stem returns both.
            Me.Columns.Add(dcN6DaRS113c16_RS)


            dcN6DaRS113c16_RF = New System.Data.DataColumn("N6DaRS113c16_RF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6DaRS113c16_RF takes ordinal 63. Its name already contains underscores, so code
            ' that splits names on "_" to strip a suffix would cut it in the wrong place.
            Me.Columns.Add(dcN6DaRS113c16_RF)


            dcN6DaRS174 = New System.Data.DataColumn("N6DaRS174", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6DaRS174 takes ordinal 64. The RS174 stem reappears in N9DaRS174c2 and N9DaRS174c5
            ' at 83 and 84.
            Me.Columns.Add(dcN6DaRS174)


            dcN6DiCui = New System.Data.DataColumn("N6DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6DiCui takes ordinal 65. DiCui components also occur in the N4, N7, N8A, N13, N14
            ' and N19 groups.
            Me.Columns.Add(dcN6DiCui)


            dcN6Redd = New System.Data.DataColumn("N6Redd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6Redd takes ordinal 66, and N6Redd_Ires sits at 345.
            Me.Columns.Add(dcN6Redd)


            dcN6ACE = New System.Data.DataColumn("N6ACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6ACE takes ordinal 67, and N6ACE_Ires sits at 346. Q62ACE at 251 uses the same
            ' suffix.
            Me.Columns.Add(dcN6ACE)


            dcN6 = New System.Data.DataColumn("N6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6 takes ordinal 68, in the middle of its group. N6_Ires at 353 comes last in its
            ' group, after StartUp through TerzoSettore, so the two groups end differently.
            Me.Columns.Add(dcN6)


            dcN6DaImposte = New System.Data.DataColumn("N6DaImposte", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6DaImposte takes ordinal 69 and is the first column after N6 with no _Ires partner.
            Me.Columns.Add(dcN6DaImposte)


            dcN6StartUp = New System.Data.DataColumn("N6StartUp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6StartUp takes ordinal 70, and N6StartUp_Ires sits at 347. N10Startup spells it
            ' with a lowercase "u".
            Me.Columns.Add(dcN6StartUp)


            dcN6Liberalita = New System.Data.DataColumn("N6Liberalita", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6Liberalita takes ordinal 71, and its _Ires partner is at 348.
            Me.Columns.Add(dcN6Liberalita)


            dcN6ReddCompl = New System.Data.DataColumn("N6ReddCompl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6ReddCompl takes ordinal 72, and its _Ires partner is at 349. ReddCompl_P at 559 is
            ' a separate column in the _P block.
            Me.Columns.Add(dcN6ReddCompl)


            dcN6CredImp = New System.Data.DataColumn("N6CredImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6CredImp takes ordinal 73, and its _Ires partner is at 350.
            Me.Columns.Add(dcN6CredImp)


            dcN6OneriDed = New System.Data.DataColumn("N6OneriDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6OneriDed takes ordinal 74, and its _Ires partner is at 351.
            Me.Columns.Add(dcN6OneriDed)


            dcN6TerzoSettore = New System.Data.DataColumn("N6TerzoSettore", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6TerzoSettore takes ordinal 75 and closes the N6 group. Its _Ires partner is at
            ' 352.
            Me.Columns.Add(dcN6TerzoSettore)


            dcN7DiCui = New System.Data.DataColumn("N7DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N7DiCui takes ordinal 76. In the _Ires set the order is Tass, the DiCui flag, DiCui,
            ' Ali and then N7 (354 to 358), so each column's position within its group differs
            ' between the two sets.
            Me.Columns.Add(dcN7DiCui)


            ' Decimal, unlike the Int64 columns around it, so it can hold fractional values. It
            ' keeps that type in the _Ires set as N7Ali_Ires.
            dcN7Ali = New System.Data.DataColumn("N7Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' N7Ali takes ordinal 77. A value such as 27.5 is stored exactly here, while an Int64
            ' neighbour cannot keep the fractional part.
            Me.Columns.Add(dcN7Ali)


            ' Int16, sitting between two Int64 columns in the N7 group.
            dcN7Tass = New System.Data.DataColumn("N7Tass", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' N7Tass takes ordinal 78, and N7Tass_Ires sits at 354.
            Me.Columns.Add(dcN7Tass)


            dcN7 = New System.Data.DataColumn("N7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N7 takes ordinal 79. All four base N7 columns have _Ires counterparts, and the _Ires
            ' group adds N7DiCui_IresFlag as a fifth.
            Me.Columns.Add(dcN7)


            dcN8ADiCui = New System.Data.DataColumn("N8ADiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N8ADiCui takes ordinal 80, and its _Ires partner is at 359. No column is named N8
            ' alone.
            Me.Columns.Add(dcN8ADiCui)


            dcN8A = New System.Data.DataColumn("N8A", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N8A takes ordinal 81, and N8A_Ires sits at 360.
            Me.Columns.Add(dcN8A)


            dcN9 = New System.Data.DataColumn("N9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N9 takes ordinal 82, before its components at 83 and 84. This reverses the
            ' component-first order of the N1 to N8A groups. N9_Ires sits at 361.
            Me.Columns.Add(dcN9)


            dcN9DaRS174c2 = New System.Data.DataColumn("N9DaRS174c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N9DaRS174c2 takes ordinal 83.
            Me.Columns.Add(dcN9DaRS174c2)


            dcN9DaRS174c5 = New System.Data.DataColumn("N9DaRS174c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N9DaRS174c5 takes ordinal 84. Neither N9 component has an _Ires partner.
            Me.Columns.Add(dcN9DaRS174c5)


            dcN10DaRS520 = New System.Data.DataColumn("N10DaRS520", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The N10 group has fifteen components, from 85 to 99, with N10 at 100. Only the last
            ' five components and N10 have _Ires partners, at 362 to 367.
            Me.Columns.Add(dcN10DaRS520)


            dcN10DaRS523 = New System.Data.DataColumn("N10DaRS523", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10DaRS523 takes ordinal 86.
            Me.Columns.Add(dcN10DaRS523)


            dcN10DaRS152c1 = New System.Data.DataColumn("N10DaRS152c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10DaRS152c1 takes ordinal 87.
            Me.Columns.Add(dcN10DaRS152c1)


            dcN10DaRS171 = New System.Data.DataColumn("N10DaRS171", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10DaRS171 takes ordinal 88.
            Me.Columns.Add(dcN10DaRS171)


            dcN10DaRS184 = New System.Data.DataColumn("N10DaRS184", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10DaRS184 takes ordinal 89. N22DaRS184 and N1DaRS184c6 reuse the RS184 stem in
            ' other groups.
            Me.Columns.Add(dcN10DaRS184)


            dcN10DaRS172c34 = New System.Data.DataColumn("N10DaRS172c34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10DaRS172c34 takes ordinal 90.
            Me.Columns.Add(dcN10DaRS172c34)


            dcN10DaRS156 = New System.Data.DataColumn("N10DaRS156", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10DaRS156 takes ordinal 91.
            Me.Columns.Add(dcN10DaRS156)


            dcN10DaRS422 = New System.Data.DataColumn("N10DaRS422", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10DaRS422 takes ordinal 92. It is the last DaRS component of the group.
            Me.Columns.Add(dcN10DaRS422)


            dcN10Trasp = New System.Data.DataColumn("N10Trasp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10Trasp takes ordinal 93. N14Trasp, N15Trasp and N3DiCuiTrasp share the Trasp
            ' suffix.
            Me.Columns.Add(dcN10Trasp)


            dcN10Detr = New System.Data.DataColumn("N10Detr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10Detr takes ordinal 94 and has no _Ires column.
            Me.Columns.Add(dcN10Detr)


            dcN10Startup = New System.Data.DataColumn("N10Startup", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10Startup takes ordinal 95, and its _Ires partner is at 362, an offset of 267.
            ' Named lookup in Columns falls back to a case-insensitive match, so "N10StartUp"
            ' still finds this column.
            Me.Columns.Add(dcN10Startup)


            dcN10ErogLib = New System.Data.DataColumn("N10ErogLib", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10ErogLib takes ordinal 96, and its _Ires partner is at 363. Q62ErogLib at 256 is
            ' the same idea in the Q62 group.
            Me.Columns.Add(dcN10ErogLib)


            dcN10DetrArt151 = New System.Data.DataColumn("N10DetrArt151", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10DetrArt151 takes ordinal 97, and its _Ires partner is at 364.
            Me.Columns.Add(dcN10DetrArt151)


            dcN10VeicElettr = New System.Data.DataColumn("N10VeicElettr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10VeicElettr takes ordinal 98, and its _Ires partner is at 365.
            Me.Columns.Add(dcN10VeicElettr)


            dcN10OspGalliera = New System.Data.DataColumn("N10OspGalliera", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10OspGalliera takes ordinal 99 and is the last N10 component. Its _Ires partner is
            ' at 366.
            Me.Columns.Add(dcN10OspGalliera)


            dcN10 = New System.Data.DataColumn("N10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10 takes ordinal 100, and N10_Ires sits at 367.
            Me.Columns.Add(dcN10)


            dcN11RimbOneri = New System.Data.DataColumn("N11RimbOneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N11RimbOneri takes ordinal 101, and its partner is at 369. N11DaTR_Ires, which has
            ' no base column, takes 368 ahead of it.
            Me.Columns.Add(dcN11RimbOneri)


            dcN11 = New System.Data.DataColumn("N11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N11 takes ordinal 102, and N11_Ires sits at 370.
            Me.Columns.Add(dcN11)


            dcN12 = New System.Data.DataColumn("N12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N12 takes ordinal 103 and is the only column named for its group. N12_Ires sits at
            ' 371.
            Me.Columns.Add(dcN12)


            dcN13_DaRH19 = New System.Data.DataColumn("N13_DaRH19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The N13 group has five components, from 104 to 108, with N13 at 109. None of the
            ' five has a same-named _Ires column. The _Ires group has its own components,
            ' N13_IresDaCE26 and N13_IresAltri.
            Me.Columns.Add(dcN13_DaRH19)


            dcN13_DaRL4 = New System.Data.DataColumn("N13_DaRL4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N13_DaRL4 takes ordinal 105.
            Me.Columns.Add(dcN13_DaRL4)


            dcN13DiCuiCFC = New System.Data.DataColumn("N13DiCuiCFC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N13DiCuiCFC takes ordinal 106.
            Me.Columns.Add(dcN13DiCuiCFC)


            dcN13DaRF = New System.Data.DataColumn("N13DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N13DaRF takes ordinal 107.
            Me.Columns.Add(dcN13DaRF)


            dcN13DiCuiCE = New System.Data.DataColumn("N13DiCuiCE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N13DiCuiCE takes ordinal 108.
            Me.Columns.Add(dcN13DiCuiCE)


            dcN13 = New System.Data.DataColumn("N13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N13 takes ordinal 109, and N13_Ires sits at 374.
            Me.Columns.Add(dcN13)


            dcN14_DaRH18 = New System.Data.DataColumn("N14_DaRH18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The N14 group has fifteen components, from 110 to 124, with N14 at 125. The _Ires
            ' version keeps nine components plus N14_Ires, at 375 to 384.
            Me.Columns.Add(dcN14_DaRH18)


            dcN14_DaRL4 = New System.Data.DataColumn("N14_DaRL4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14_DaRL4 takes ordinal 111.
            Me.Columns.Add(dcN14_DaRL4)


            dcN14_DaRS253 = New System.Data.DataColumn("N14_DaRS253", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14_DaRS253 takes ordinal 112.
            Me.Columns.Add(dcN14_DaRS253)


            dcN14Abruzzo = New System.Data.DataColumn("N14Abruzzo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14Abruzzo takes ordinal 113. N14DiCuiAbr at 116 is a separate column.
            Me.Columns.Add(dcN14Abruzzo)


            dcN14Trasp = New System.Data.DataColumn("N14Trasp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14Trasp takes ordinal 114.
            Me.Columns.Add(dcN14Trasp)


            dcN14AltriCre = New System.Data.DataColumn("N14AltriCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14AltriCre takes ordinal 115. N14AltriCred at 122 differs by one letter, and only
            ' N14AltriCred has an _Ires partner, so the two names must not be confused.
            Me.Columns.Add(dcN14AltriCre)


            dcN14DiCuiAbr = New System.Data.DataColumn("N14DiCuiAbr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14DiCuiAbr takes ordinal 116, and N14DiCuiAbr_Ires at 375 is the first column of
            ' the N14 _Ires group.
            Me.Columns.Add(dcN14DiCuiAbr)


            dcN14ArtBonus = New System.Data.DataColumn("N14ArtBonus", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14ArtBonus takes ordinal 117, and its _Ires partner is at 376.
            Me.Columns.Add(dcN14ArtBonus)


            dcN14SchoolBonus = New System.Data.DataColumn("N14SchoolBonus", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14SchoolBonus takes ordinal 118, and its _Ires partner is at 377.
            Me.Columns.Add(dcN14SchoolBonus)


            dcN14SportBonus = New System.Data.DataColumn("N14SportBonus", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14SportBonus takes ordinal 119, and its _Ires partner is at 378.
            Me.Columns.Add(dcN14SportBonus)


            dcN14BonificaAmb = New System.Data.DataColumn("N14BonificaAmb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14BonificaAmb takes ordinal 120, and its _Ires partner is at 379.
            Me.Columns.Add(dcN14BonificaAmb)


            dcN14AlloggiSoc = New System.Data.DataColumn("N14AlloggiSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14AlloggiSoc takes ordinal 121, and its _Ires partner is at 380. Q43AlloggiSoc and
            ' Q62AlloggiSoc carry the same suffix.
            Me.Columns.Add(dcN14AlloggiSoc)


            dcN14AltriCred = New System.Data.DataColumn("N14AltriCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14AltriCred takes ordinal 122, between AlloggiSoc and Fondazioni. In the _Ires
            ' group its partner sits at 383, after Fondazioni and SocialBonus.
            Me.Columns.Add(dcN14AltriCred)


            dcN14Fondazioni = New System.Data.DataColumn("N14Fondazioni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14Fondazioni takes ordinal 123, and its _Ires partner is at 381.
            Me.Columns.Add(dcN14Fondazioni)


            dcN14SocialBonus = New System.Data.DataColumn("N14SocialBonus", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14SocialBonus takes ordinal 124, and its _Ires partner is at 382.
            Me.Columns.Add(dcN14SocialBonus)


            dcN14 = New System.Data.DataColumn("N14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14 takes ordinal 125, and N14_Ires sits at 384.
            Me.Columns.Add(dcN14)


            dcN15DaRH = New System.Data.DataColumn("N15DaRH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The N15 group has seven components, from 126 to 132, with N15 at 133. Only
            ' N15RitNonUt and N15 have _Ires partners, at 385 and 386.
            Me.Columns.Add(dcN15DaRH)


            dcN15DaRL = New System.Data.DataColumn("N15DaRL", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N15DaRL takes ordinal 127.
            Me.Columns.Add(dcN15DaRL)


            dcN15DaRF = New System.Data.DataColumn("N15DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N15DaRF takes ordinal 128.
            Me.Columns.Add(dcN15DaRF)


            dcN15Trasp = New System.Data.DataColumn("N15Trasp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N15Trasp takes ordinal 129.
            Me.Columns.Add(dcN15Trasp)


            dcN15AltriAcc = New System.Data.DataColumn("N15AltriAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N15AltriAcc takes ordinal 130.
            Me.Columns.Add(dcN15AltriAcc)


            dcN15DaRS = New System.Data.DataColumn("N15DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N15DaRS takes ordinal 131.
            Me.Columns.Add(dcN15DaRS)


            dcN15RitNonUt = New System.Data.DataColumn("N15RitNonUt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N15RitNonUt takes ordinal 132, and its _Ires partner is at 385.
            Me.Columns.Add(dcN15RitNonUt)


            dcN15 = New System.Data.DataColumn("N15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N15 takes ordinal 133, and N15_Ires sits at 386.
            Me.Columns.Add(dcN15)


            dcN16 = New System.Data.DataColumn("N16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N16 takes ordinal 134, and N16_Ires sits at 387.
            Me.Columns.Add(dcN16)


            dcN17 = New System.Data.DataColumn("N17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N17 takes ordinal 135. N17_Ires at 388 is the last N-prefixed column in the main
            ' _Ires run.
            Me.Columns.Add(dcN17)


            dcN18Comp = New System.Data.DataColumn("N18Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N18Comp takes ordinal 136. None of the N18 columns has an _Ires partner.
            Me.Columns.Add(dcN18Comp)


            dcN18Trust = New System.Data.DataColumn("N18Trust", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N18Trust takes ordinal 137.
            Me.Columns.Add(dcN18Trust)


            dcN18 = New System.Data.DataColumn("N18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N18 takes ordinal 138. Two further N18 components, N18DaRU and N18DaRS, come much
            ' later at 581 and 582, so the group does not occupy one range.
            Me.Columns.Add(dcN18)


            dcN19_DaRH21 = New System.Data.DataColumn("N19_DaRH21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The N19 group has six components, from 139 to 144, with N19 at 145. No N19 column
            ' has an _Ires partner.
            Me.Columns.Add(dcN19_DaRH21)


            dcN19_DaRL4 = New System.Data.DataColumn("N19_DaRL4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N19_DaRL4 takes ordinal 140.
            Me.Columns.Add(dcN19_DaRL4)


            dcN19Ecced = New System.Data.DataColumn("N19Ecced", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N19Ecced takes ordinal 141.
            Me.Columns.Add(dcN19Ecced)


            dcN19DaCNM = New System.Data.DataColumn("N19DaCNM", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N19DaCNM takes ordinal 142.
            Me.Columns.Add(dcN19DaCNM)


            dcN19DaRV = New System.Data.DataColumn("N19DaRV", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N19DaRV takes ordinal 143. Q62DaRV at 265 reuses the suffix.
            Me.Columns.Add(dcN19DaRV)


            dcN19DiCui = New System.Data.DataColumn("N19DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N19DiCui takes ordinal 144.
            Me.Columns.Add(dcN19DiCui)


            dcN19 = New System.Data.DataColumn("N19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N19 takes ordinal 145.
            Me.Columns.Add(dcN19)


            dcN20 = New System.Data.DataColumn("N20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N20 takes ordinal 146. It has no components and no _Ires partner.
            Me.Columns.Add(dcN20)


            dcN21 = New System.Data.DataColumn("N21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N21 takes ordinal 147, the same standalone form as N20.
            Me.Columns.Add(dcN21)


            dcN22_DaRH22 = New System.Data.DataColumn("N22_DaRH22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The N22 group has twenty-one components, from 148 to 168, with N22 at 169. It is the
            ' largest N group, and none of its columns has an _Ires partner.
            Me.Columns.Add(dcN22_DaRH22)


            dcN22_DaRL4 = New System.Data.DataColumn("N22_DaRL4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22_DaRL4 takes ordinal 149.
            Me.Columns.Add(dcN22_DaRL4)


            dcN22DaRK17 = New System.Data.DataColumn("N22DaRK17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22DaRK17 takes ordinal 150.
            Me.Columns.Add(dcN22DaRK17)


            dcN22DaRKSezV = New System.Data.DataColumn("N22DaRKSezV", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22DaRKSezV takes ordinal 151. The roman numerals in these names do not sort
            ' numerically: "SezII" sorts before "SezV" as text, while the columns here are added V
            ' first.
            Me.Columns.Add(dcN22DaRKSezV)


            dcN22DaRKSezII = New System.Data.DataColumn("N22DaRKSezII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22DaRKSezII takes ordinal 152.
            Me.Columns.Add(dcN22DaRKSezII)


            ' The four IAcc/IIAcc columns of the N22 group are Decimal, so these figures can keep
            ' fractional parts. The other N22 columns are whole-number Int64.
            dcN22IAccDov = New System.Data.DataColumn("N22IAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' N22IAccDov takes ordinal 153, first of the Decimal quartet at 153 to 156.
            Me.Columns.Add(dcN22IAccDov)


            dcN22IAccVer = New System.Data.DataColumn("N22IAccVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' N22IAccVer takes ordinal 154. N22AccVer at 161 is a separate Int64 column, so the
            ' two are not interchangeable when reading by name.
            Me.Columns.Add(dcN22IAccVer)


            dcN22IIAccDov = New System.Data.DataColumn("N22IIAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcN22IIAccDov)


            dcN22IIAccVer = New System.Data.DataColumn("N22IIAccVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' N22IIAccVer takes ordinal 156 and closes the Decimal quartet.
            Me.Columns.Add(dcN22IIAccVer)


            dcN22DaRS184 = New System.Data.DataColumn("N22DaRS184", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22DaRS184 takes ordinal 157 and returns the group to Int64.
            Me.Columns.Add(dcN22DaRS184)


            dcN22DaRS = New System.Data.DataColumn("N22DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22DaRS takes ordinal 158.
            Me.Columns.Add(dcN22DaRS)


            dcN22DaRF = New System.Data.DataColumn("N22DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22DaRF takes ordinal 159.
            Me.Columns.Add(dcN22DaRF)


            dcN22Ecc = New System.Data.DataColumn("N22Ecc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22Ecc takes ordinal 160.
            Me.Columns.Add(dcN22Ecc)


            dcN22AccVer = New System.Data.DataColumn("N22AccVer", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22AccVer takes ordinal 161. It is Int64, unlike N22IAccVer.
            Me.Columns.Add(dcN22AccVer)


            dcN22AccCed = New System.Data.DataColumn("N22AccCed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22AccCed takes ordinal 162.
            Me.Columns.Add(dcN22AccCed)


            dcN22DaEC = New System.Data.DataColumn("N22DaEC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22DaEC takes ordinal 163.
            Me.Columns.Add(dcN22DaEC)


            dcN22DaRS462 = New System.Data.DataColumn("N22DaRS462", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22DaRS462 takes ordinal 164.
            Me.Columns.Add(dcN22DaRS462)


            dcN22DaRF68c9 = New System.Data.DataColumn("N22DaRF68c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22DaRF68c9 takes ordinal 165.
            Me.Columns.Add(dcN22DaRF68c9)


            dcN22DaRL4c10 = New System.Data.DataColumn("N22DaRL4c10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22DaRL4c10 takes ordinal 166. Its name extends N22_DaRL4 at 149 without the
            ' underscore, so a prefix match on "N22DaRL4" finds only this one.
            Me.Columns.Add(dcN22DaRL4c10)


            dcN22Recupero = New System.Data.DataColumn("N22Recupero", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22Recupero takes ordinal 167.
            Me.Columns.Add(dcN22Recupero)


            dcN22CreRis = New System.Data.DataColumn("N22CreRis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22CreRis takes ordinal 168 and is the last N22 component.
            Me.Columns.Add(dcN22CreRis)


            dcN22 = New System.Data.DataColumn("N22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22 takes ordinal 169.
            Me.Columns.Add(dcN22)


            dcN23DaRK = New System.Data.DataColumn("N23DaRK", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The N23 group has five components, from 170 to 174, with N23 at 175.
            Me.Columns.Add(dcN23DaRK)


            dcN23DaTR = New System.Data.DataColumn("N23DaTR", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N23DaTR takes ordinal 171. Q62DaTR at 273 and N11DaTR_Ires at 368 share the DaTR
            ' suffix.
            Me.Columns.Add(dcN23DaTR)


            dcN23ImpRat = New System.Data.DataColumn("N23ImpRat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N23ImpRat takes ordinal 172. Q62ImpRat at 274 and TR_ImpRat at 507 use the same
            ' stem.
            Me.Columns.Add(dcN23ImpRat)


            ' Int16 in an otherwise Int64 group. The 32767 limit applies.
            dcN23Flag = New System.Data.DataColumn("N23Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' N23Flag takes ordinal 173.
            Me.Columns.Add(dcN23Flag)


            dcN23Ecc = New System.Data.DataColumn("N23Ecc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N23Ecc takes ordinal 174.
            Me.Columns.Add(dcN23Ecc)


            dcN23 = New System.Data.DataColumn("N23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N23 takes ordinal 175.
            Me.Columns.Add(dcN23)


            dcN24 = New System.Data.DataColumn("N24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N24 takes ordinal 176 and stands alone.
            Me.Columns.Add(dcN24)


            dcN25 = New System.Data.DataColumn("N25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N25 takes ordinal 177 and is the last N-numbered column in the base set.
            Me.Columns.Add(dcN25)


            dcImpSosQI = New System.Data.DataColumn("ImpSosQI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ImpSosQI takes ordinal 178. It sits between N25 and the Q43 group and belongs to
            ' neither by name.
            Me.Columns.Add(dcImpSosQI)


            dcCreIrpegQ7 = New System.Data.DataColumn("CreIrpegQ7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CreIrpegQ7 takes ordinal 179.
            Me.Columns.Add(dcCreIrpegQ7)


            dcEccIrpegQ7 = New System.Data.DataColumn("EccIrpegQ7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' EccIrpegQ7 takes ordinal 180, directly before the Q43 group.
            Me.Columns.Add(dcEccIrpegQ7)


            dcQ43Reddito = New System.Data.DataColumn("Q43Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The Q43 block runs from ordinal 181 to 214, 34 columns in all, with two more Q43c17
            ' columns at 579 and 580. Q43Reddito pairs with Q43Reddito_Ires at 389, an offset of
            ' 208.
            Me.Columns.Add(dcQ43Reddito)


            dcQ43Perdita = New System.Data.DataColumn("Q43Perdita", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43Perdita takes ordinal 182, and its _Ires partner is at 390.
            Me.Columns.Add(dcQ43Perdita)


            dcQ43CredImp = New System.Data.DataColumn("Q43CredImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43CredImp takes ordinal 183, and its _Ires partner is at 391.
            Me.Columns.Add(dcQ43CredImp)


            ' Int16 column in the Q43 group. Bridator _Ires counterpart Q43Flagc1_Ires has the same
            ' type.
            dcQ43Flagc1 = New System.Data.DataColumn("Q43Flagc1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Q43Flagc1 takes ordinal 184, and its _Ires partner is at 392.
            Me.Columns.Add(dcQ43Flagc1)


            dcQ43c1 = New System.Data.DataColumn("Q43c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c1 takes ordinal 185. The numbered columns are not contiguous: Q43Rip,
            ' Q43AltreDetr, Q43AlloggiSoc, Q43AltriCre and the Decimal quartet sit between them.
            ' The ordinal of Q43cN therefore cannot be computed as a base plus N.
            Me.Columns.Add(dcQ43c1)


            dcQ43c2 = New System.Data.DataColumn("Q43c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c2 takes ordinal 186.
            Me.Columns.Add(dcQ43c2)


            dcQ43c3 = New System.Data.DataColumn("Q43c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c3 takes ordinal 187.
            Me.Columns.Add(dcQ43c3)


            ' Int16, like Q62Rip and their _Ires counterparts.
            dcQ43Rip = New System.Data.DataColumn("Q43Rip", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Q43Rip takes ordinal 188, between c3 and c4. Its _Ires partner is at 396.
            Me.Columns.Add(dcQ43Rip)


            dcQ43c4 = New System.Data.DataColumn("Q43c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c4 takes ordinal 189, one position later than c1 to c3 would predict.
            Me.Columns.Add(dcQ43c4)


            dcQ43c5 = New System.Data.DataColumn("Q43c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c5 takes ordinal 190.
            Me.Columns.Add(dcQ43c5)


            dcQ43c6 = New System.Data.DataColumn("Q43c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c6 takes ordinal 191.
            Me.Columns.Add(dcQ43c6)


            dcQ43c7 = New System.Data.DataColumn("Q43c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c7 takes ordinal 192.
            Me.Columns.Add(dcQ43c7)


            dcQ43c8 = New System.Data.DataColumn("Q43c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c8 takes ordinal 193.
            Me.Columns.Add(dcQ43c8)


            dcQ43c9 = New System.Data.DataColumn("Q43c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c9 takes ordinal 194.
            Me.Columns.Add(dcQ43c9)


            dcQ43c10 = New System.Data.DataColumn("Q43c10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c10 takes ordinal 195. As text, "Q43c10" sorts before "Q43c2", so a name-sorted
            ' list does not follow this order.
            Me.Columns.Add(dcQ43c10)


            dcQ43c11 = New System.Data.DataColumn("Q43c11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c11 takes ordinal 196.
            Me.Columns.Add(dcQ43c11)


            dcQ43c12 = New System.Data.DataColumn("Q43c12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c12 takes ordinal 197.
            Me.Columns.Add(dcQ43c12)


            dcQ43AltreDetr = New System.Data.DataColumn("Q43AltreDetr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43AltreDetr takes ordinal 198, between c12 and c13, and its _Ires partner is at
            ' 406.
            Me.Columns.Add(dcQ43AltreDetr)


            dcQ43c13 = New System.Data.DataColumn("Q43c13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c13 takes ordinal 199.
            Me.Columns.Add(dcQ43c13)


            dcQ43c14 = New System.Data.DataColumn("Q43c14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c14 takes ordinal 200.
            Me.Columns.Add(dcQ43c14)


            dcQ43AlloggiSoc = New System.Data.DataColumn("Q43AlloggiSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43AlloggiSoc takes ordinal 201.
            Me.Columns.Add(dcQ43AlloggiSoc)


            dcQ43AltriCre = New System.Data.DataColumn("Q43AltriCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43AltriCre takes ordinal 202. It is spelled like N14AltriCre, not N14AltriCred.
            Me.Columns.Add(dcQ43AltriCre)


            dcQ43c15 = New System.Data.DataColumn("Q43c15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c15 takes ordinal 203, and its _Ires partner is at 411. It is the last Q43 column
            ' mirrored in the _Ires set; c16 to c22 have no partners.
            Me.Columns.Add(dcQ43c15)


            dcQ43c16 = New System.Data.DataColumn("Q43c16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c16 takes ordinal 204.
            Me.Columns.Add(dcQ43c16)


            dcQ43c17 = New System.Data.DataColumn("Q43c17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c17 takes ordinal 205. Q43c17Man and Q43c17EccRV are added later at 579 and 580.
            Me.Columns.Add(dcQ43c17)


            dcQ43c18 = New System.Data.DataColumn("Q43c18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c18 takes ordinal 206, directly before the Decimal quartet.
            Me.Columns.Add(dcQ43c18)


            ' Same Decimal quartet as in the N22 and Q62 groups. All four keep fractional values.
            dcQ43IAccDov = New System.Data.DataColumn("Q43IAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Q43IAccDov takes ordinal 207.
            Me.Columns.Add(dcQ43IAccDov)


            dcQ43IAccVer = New System.Data.DataColumn("Q43IAccVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Q43IAccVer takes ordinal 208.
            Me.Columns.Add(dcQ43IAccVer)


            dcQ43IIAccDov = New System.Data.DataColumn("Q43IIAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Q43IIAccDov takes ordinal 209.
            Me.Columns.Add(dcQ43IIAccDov)


            dcQ43IIAccVer = New System.Data.DataColumn("Q43IIAccVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Q43IIAccVer takes ordinal 210 and closes the quartet.
            Me.Columns.Add(dcQ43IIAccVer)


            dcQ43c19 = New System.Data.DataColumn("Q43c19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c19 takes ordinal 211, four positions after c18 because of the quartet.
            Me.Columns.Add(dcQ43c19)


            dcQ43c20 = New System.Data.DataColumn("Q43c20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c20 takes ordinal 212.
            Me.Columns.Add(dcQ43c20)


            dcQ43c21 = New System.Data.DataColumn("Q43c21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c21 takes ordinal 213.
            Me.Columns.Add(dcQ43c21)


            dcQ43c22 = New System.Data.DataColumn("Q43c22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c22 takes ordinal 214 and closes the main Q43 block.
            Me.Columns.Add(dcQ43c22)


            ' Int16 flag-like column placed between the Q43 and Q44 groups. Bridator position fixes the
            ' ordinals of everything after it.
            dcScaricaRQ = New System.Data.DataColumn("ScaricaRQ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' ScaricaRQ takes ordinal 215.
            Me.Columns.Add(dcScaricaRQ)


            dcQ44c1 = New System.Data.DataColumn("Q44c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The Q44 group is six columns, from 216 to 221, with no group column and no gaps, so
            ' Q44cN sits at 215 + N. For example, Q44c4 sits at 219.
            Me.Columns.Add(dcQ44c1)


            dcQ44c2 = New System.Data.DataColumn("Q44c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q44c2 takes ordinal 217.
            Me.Columns.Add(dcQ44c2)


            dcQ44c3 = New System.Data.DataColumn("Q44c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q44c3 takes ordinal 218.
            Me.Columns.Add(dcQ44c3)


            dcQ44c4 = New System.Data.DataColumn("Q44c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q44c4 takes ordinal 219.
            Me.Columns.Add(dcQ44c4)


            dcQ44c5 = New System.Data.DataColumn("Q44c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q44c5 takes ordinal 220.
            Me.Columns.Add(dcQ44c5)


            dcQ44c6 = New System.Data.DataColumn("Q44c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q44c6 takes ordinal 221.
            Me.Columns.Add(dcQ44c6)


            dcQ45c1 = New System.Data.DataColumn("Q45c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The Q45 group is seven contiguous columns, from 222 to 228, so Q45cN sits at 221 +
            ' N. For example, Q45c7 sits at 228.
            Me.Columns.Add(dcQ45c1)


            dcQ45c2 = New System.Data.DataColumn("Q45c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q45c2 takes ordinal 223.
            Me.Columns.Add(dcQ45c2)


            dcQ45c3 = New System.Data.DataColumn("Q45c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q45c3 takes ordinal 224.
            Me.Columns.Add(dcQ45c3)


            dcQ45c4 = New System.Data.DataColumn("Q45c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q45c4 takes ordinal 225.
            Me.Columns.Add(dcQ45c4)


            dcQ45c5 = New System.Data.DataColumn("Q45c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q45c5 takes ordinal 226.
            Me.Columns.Add(dcQ45c5)


            dcQ45c6 = New System.Data.DataColumn("Q45c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q45c6 takes ordinal 227.
            Me.Columns.Add(dcQ45c6)


            dcQ45c7 = New System.Data.DataColumn("Q45c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q45c7 takes ordinal 228.
            Me.Columns.Add(dcQ45c7)


            ' The Q46 series starts with the current period, then counts down from PerPrec4 to
            ' PerPrec. Q65 uses the same order, while Q64 runs the opposite way.
            dcQ46Periodo = New System.Data.DataColumn("Q46Periodo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q46Periodo takes ordinal 229. The five Q46 columns run from 229 to 233, and Q65
            ' repeats them at 290 to 294, a fixed offset of 61.
            Me.Columns.Add(dcQ46Periodo)


            dcQ46PerPrec4 = New System.Data.DataColumn("Q46PerPrec4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q46PerPrec4 takes ordinal 230.
            Me.Columns.Add(dcQ46PerPrec4)


            dcQ46PerPrec3 = New System.Data.DataColumn("Q46PerPrec3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q46PerPrec3 takes ordinal 231.
            Me.Columns.Add(dcQ46PerPrec3)


            dcQ46PerPrec2 = New System.Data.DataColumn("Q46PerPrec2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q46PerPrec2 takes ordinal 232.
            Me.Columns.Add(dcQ46PerPrec2)


            dcQ46PerPrec = New System.Data.DataColumn("Q46PerPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q46PerPrec takes ordinal 233. The unnumbered PerPrec comes last here.
            Me.Columns.Add(dcQ46PerPrec)


            dcQ47IntPass = New System.Data.DataColumn("Q47IntPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The Q47 group has six columns, from 234 to 239. Q66 uses the same six suffixes in
            ' the same order at 295 to 300, again 61 positions later.
            Me.Columns.Add(dcQ47IntPass)


            dcQ47IntAtt = New System.Data.DataColumn("Q47IntAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q47IntAtt takes ordinal 235.
            Me.Columns.Add(dcQ47IntAtt)


            dcQ47AROLResiduo = New System.Data.DataColumn("Q47AROLResiduo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q47AROLResiduo takes ordinal 236.
            Me.Columns.Add(dcQ47AROLResiduo)


            dcQ47AIntPass = New System.Data.DataColumn("Q47AIntPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q47AIntPass takes ordinal 237. "AIntPass" contains "IntPass", so a Contains search
            ' finds both 234 and 237.
            Me.Columns.Add(dcQ47AIntPass)


            dcQ47AIntPassDed = New System.Data.DataColumn("Q47AIntPassDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q47AIntPassDed takes ordinal 238.
            Me.Columns.Add(dcQ47AIntPassDed)


            dcQ47AEccedenza = New System.Data.DataColumn("Q47AEccedenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q47AEccedenza takes ordinal 239.
            Me.Columns.Add(dcQ47AEccedenza)


            dcQ62ReddRF = New System.Data.DataColumn("Q62ReddRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The Q62 block runs from ordinal 240 to 276, 37 columns, and Q62ReddFlag is added
            ' separately at 551. Q62ReddRF comes first here, but its _Ires partner at 434 comes
            ' last in the _Ires run.
            Me.Columns.Add(dcQ62ReddRF)


            dcQ62Fondi = New System.Data.DataColumn("Q62Fondi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Fondi takes ordinal 241, before Q62Redd. In the _Ires group, Q62Fondi_Ires at 416
            ' follows Q62Totale_Ires instead.
            Me.Columns.Add(dcQ62Fondi)


            dcQ62daRS175c1 = New System.Data.DataColumn("Q62daRS175c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62daRS175c1 takes ordinal 242. It uses a lowercase "da", as the N5 columns do.
            Me.Columns.Add(dcQ62daRS175c1)


            dcQ62daRS175c2 = New System.Data.DataColumn("Q62daRS175c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62daRS175c2 takes ordinal 243.
            Me.Columns.Add(dcQ62daRS175c2)


            dcQ62Redd = New System.Data.DataColumn("Q62Redd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Redd takes ordinal 244, and Q62Redd_Ires at 413 is the first column of the Q62
            ' _Ires group, an offset of 169.
            Me.Columns.Add(dcQ62Redd)


            dcQ62ImpEst = New System.Data.DataColumn("Q62ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62ImpEst takes ordinal 245, and its _Ires partner is at 414.
            Me.Columns.Add(dcQ62ImpEst)


            dcQ62Totale = New System.Data.DataColumn("Q62Totale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Totale takes ordinal 246, and its _Ires partner is at 415.
            Me.Columns.Add(dcQ62Totale)


            ' Int16 amid Int64 amounts, like Q43Rip.
            dcQ62Rip = New System.Data.DataColumn("Q62Rip", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Q62Rip takes ordinal 247, and its _Ires partner is at 417. From here to Q62AltriCre
            ' the offset is 170, because Fondi_Ires occupies 416.
            Me.Columns.Add(dcQ62Rip)


            dcQ62PerdLim = New System.Data.DataColumn("Q62PerdLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62PerdLim takes ordinal 248, and its _Ires partner is at 418.
            Me.Columns.Add(dcQ62PerdLim)


            dcQ62PerdPiena = New System.Data.DataColumn("Q62PerdPiena", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62PerdPiena takes ordinal 249, and its _Ires partner is at 419.
            Me.Columns.Add(dcQ62PerdPiena)


            dcQ62StartUp = New System.Data.DataColumn("Q62StartUp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62StartUp takes ordinal 250, and its _Ires partner is at 420.
            Me.Columns.Add(dcQ62StartUp)


            dcQ62ACE = New System.Data.DataColumn("Q62ACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62ACE takes ordinal 251, and its _Ires partner is at 421.
            Me.Columns.Add(dcQ62ACE)


            dcQ62TerzoSettore = New System.Data.DataColumn("Q62TerzoSettore", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62TerzoSettore takes ordinal 252, and its _Ires partner is at 422.
            Me.Columns.Add(dcQ62TerzoSettore)


            dcQ62Imponibile = New System.Data.DataColumn("Q62Imponibile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Imponibile takes ordinal 253, and its _Ires partner is at 423.
            Me.Columns.Add(dcQ62Imponibile)


            dcQ62Imposta = New System.Data.DataColumn("Q62Imposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Imposta takes ordinal 254, and its _Ires partner is at 424.
            Me.Columns.Add(dcQ62Imposta)


            dcQ62Startup2 = New System.Data.DataColumn("Q62Startup2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Startup2 takes ordinal 255, and its _Ires partner is at 425. Q62StartUp at 250 is
            ' a different column despite the similar name.
            Me.Columns.Add(dcQ62Startup2)


            dcQ62ErogLib = New System.Data.DataColumn("Q62ErogLib", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62ErogLib takes ordinal 256, and its _Ires partner is at 426.
            Me.Columns.Add(dcQ62ErogLib)


            dcQ62AltrDet = New System.Data.DataColumn("Q62AltrDet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62AltrDet takes ordinal 257, and its _Ires partner is at 427.
            Me.Columns.Add(dcQ62AltrDet)


            dcQ62Detrazioni = New System.Data.DataColumn("Q62Detrazioni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Detrazioni takes ordinal 258, and the _Ires column 170 positions later, at 428,
            ' is Q62Detraz_Ires.
            Me.Columns.Add(dcQ62Detrazioni)


            dcQ62ImpNetta = New System.Data.DataColumn("Q62ImpNetta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62ImpNetta takes ordinal 259, and its _Ires partner is at 429.
            Me.Columns.Add(dcQ62ImpNetta)


            dcQ62CredImpRit = New System.Data.DataColumn("Q62CredImpRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62CredImpRit takes ordinal 260, and its _Ires partner is at 430.
            Me.Columns.Add(dcQ62CredImpRit)


            dcQ62AlloggiSoc = New System.Data.DataColumn("Q62AlloggiSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62AlloggiSoc takes ordinal 261, and its _Ires partner is at 431.
            Me.Columns.Add(dcQ62AlloggiSoc)


            dcQ62AltriCre = New System.Data.DataColumn("Q62AltriCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62AltriCre takes ordinal 262, and its _Ires partner is at 432. It is the last
            ' column where the 170 offset holds.
            Me.Columns.Add(dcQ62AltriCre)


            dcQ62CredImpImp = New System.Data.DataColumn("Q62CredImpImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62CredImpImp takes ordinal 263. From here to Q62ImpCre at 276, no column has an
            ' _Ires partner.
            Me.Columns.Add(dcQ62CredImpImp)


            dcQ62UnicoPrec = New System.Data.DataColumn("Q62UnicoPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62UnicoPrec takes ordinal 264.
            Me.Columns.Add(dcQ62UnicoPrec)


            dcQ62DaRV = New System.Data.DataColumn("Q62DaRV", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62DaRV takes ordinal 265.
            Me.Columns.Add(dcQ62DaRV)


            dcQ62EccPrec = New System.Data.DataColumn("Q62EccPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62EccPrec takes ordinal 266.
            Me.Columns.Add(dcQ62EccPrec)


            dcQ62EccF24 = New System.Data.DataColumn("Q62EccF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62EccF24 takes ordinal 267, directly before the Decimal quartet.
            Me.Columns.Add(dcQ62EccF24)


            ' The Decimal IAcc/IIAcc quartet again, here for Q62.
            dcQ62IAccDov = New System.Data.DataColumn("Q62IAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Q62IAccDov takes ordinal 268.
            Me.Columns.Add(dcQ62IAccDov)


            dcQ62IAccVer = New System.Data.DataColumn("Q62IAccVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Q62IAccVer takes ordinal 269.
            Me.Columns.Add(dcQ62IAccVer)


            dcQ62IIAccDov = New System.Data.DataColumn("Q62IIAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Q62IIAccDov takes ordinal 270.
            Me.Columns.Add(dcQ62IIAccDov)


            dcQ62IIAccVer = New System.Data.DataColumn("Q62IIAccVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Q62IIAccVer takes ordinal 271 and closes the quartet.
            Me.Columns.Add(dcQ62IIAccVer)


            dcQ62Acc = New System.Data.DataColumn("Q62Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Acc takes ordinal 272. Unlike the IAcc and IIAcc columns it is Int64, so it holds
            ' whole numbers only.
            Me.Columns.Add(dcQ62Acc)


            dcQ62DaTR = New System.Data.DataColumn("Q62DaTR", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62DaTR takes ordinal 273.
            Me.Columns.Add(dcQ62DaTR)


            dcQ62ImpRat = New System.Data.DataColumn("Q62ImpRat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62ImpRat takes ordinal 274.
            Me.Columns.Add(dcQ62ImpRat)


            dcQ62ImpDeb = New System.Data.DataColumn("Q62ImpDeb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62ImpDeb takes ordinal 275.
            Me.Columns.Add(dcQ62ImpDeb)


            dcQ62ImpCre = New System.Data.DataColumn("Q62ImpCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62ImpCre takes ordinal 276 and closes the main Q62 block.
            Me.Columns.Add(dcQ62ImpCre)


            dcQ63IntPassPer = New System.Data.DataColumn("Q63IntPassPer", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The Q63 group is six columns, from 277 to 282, alternating current and Prec values
            ' for IntPass and IntAtt before the last two.
            Me.Columns.Add(dcQ63IntPassPer)


            dcQ63IntPassPerPrec = New System.Data.DataColumn("Q63IntPassPerPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q63IntPassPerPrec takes ordinal 278.
            Me.Columns.Add(dcQ63IntPassPerPrec)


            dcQ63IntAtt = New System.Data.DataColumn("Q63IntAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q63IntAtt takes ordinal 279.
            Me.Columns.Add(dcQ63IntAtt)


            dcQ63IntAttPrec = New System.Data.DataColumn("Q63IntAttPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q63IntAttPrec takes ordinal 280.
            Me.Columns.Add(dcQ63IntAttPrec)


            dcQ63IntPassDed = New System.Data.DataColumn("Q63IntPassDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q63IntPassDed takes ordinal 281. Q64IntPassDed at 289 has the same suffix.
            Me.Columns.Add(dcQ63IntPassDed)


            dcQ63EccInt = New System.Data.DataColumn("Q63EccInt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q63EccInt takes ordinal 282.
            Me.Columns.Add(dcQ63EccInt)


            ' Q64 runs from PerPrec5 down to PerPrec and puts Periodo last. This is the reverse of
            ' Q46 and Q65, so code that walks these series by ordinal cannot reuse one offset
            ' pattern for all three.
            dcQ64PerPrec5 = New System.Data.DataColumn("Q64PerPrec5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q64PerPrec5 takes ordinal 283. Q64 has five PerPrec columns where Q46 and Q65 have
            ' four, so its series is one column longer.
            Me.Columns.Add(dcQ64PerPrec5)


            dcQ64PerPrec4 = New System.Data.DataColumn("Q64PerPrec4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q64PerPrec4 takes ordinal 284.
            Me.Columns.Add(dcQ64PerPrec4)


            dcQ64PerPrec3 = New System.Data.DataColumn("Q64PerPrec3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q64PerPrec3 takes ordinal 285.
            Me.Columns.Add(dcQ64PerPrec3)


            dcQ64PerPrec2 = New System.Data.DataColumn("Q64PerPrec2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q64PerPrec2 takes ordinal 286.
            Me.Columns.Add(dcQ64PerPrec2)


            dcQ64PerPrec = New System.Data.DataColumn("Q64PerPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q64PerPrec takes ordinal 287.
            Me.Columns.Add(dcQ64PerPrec)


            dcQ64Periodo = New System.Data.DataColumn("Q64Periodo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q64Periodo takes ordinal 288, last in its series.
            Me.Columns.Add(dcQ64Periodo)


            dcQ64IntPassDed = New System.Data.DataColumn("Q64IntPassDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q64IntPassDed takes ordinal 289 and closes the seven-column Q64 group.
            Me.Columns.Add(dcQ64IntPassDed)


            ' Same order as Q46: Periodo first, then PerPrec4 down to PerPrec.
            dcQ65Periodo = New System.Data.DataColumn("Q65Periodo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q65Periodo takes ordinal 290, 61 after Q46Periodo at 229. The same offset holds for
            ' each of the five columns.
            Me.Columns.Add(dcQ65Periodo)


            dcQ65PerPrec4 = New System.Data.DataColumn("Q65PerPrec4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q65PerPrec4 takes ordinal 291.
            Me.Columns.Add(dcQ65PerPrec4)


            dcQ65PerPrec3 = New System.Data.DataColumn("Q65PerPrec3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q65PerPrec3 takes ordinal 292.
            Me.Columns.Add(dcQ65PerPrec3)


            dcQ65PerPrec2 = New System.Data.DataColumn("Q65PerPrec2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q65PerPrec2 takes ordinal 293.
            Me.Columns.Add(dcQ65PerPrec2)


            dcQ65PerPrec = New System.Data.DataColumn("Q65PerPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q65PerPrec takes ordinal 294.
            Me.Columns.Add(dcQ65PerPrec)


            dcQ66IntPass = New System.Data.DataColumn("Q66IntPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q66IntPass takes ordinal 295, 61 after Q47IntPass.
            Me.Columns.Add(dcQ66IntPass)


            dcQ66IntAtt = New System.Data.DataColumn("Q66IntAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q66IntAtt takes ordinal 296.
            Me.Columns.Add(dcQ66IntAtt)


            dcQ66AROLResiduo = New System.Data.DataColumn("Q66AROLResiduo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q66AROLResiduo takes ordinal 297.
            Me.Columns.Add(dcQ66AROLResiduo)


            dcQ66AIntPass = New System.Data.DataColumn("Q66AIntPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q66AIntPass takes ordinal 298.
            Me.Columns.Add(dcQ66AIntPass)


            dcQ66AIntPassDed = New System.Data.DataColumn("Q66AIntPassDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q66AIntPassDed takes ordinal 299.
            Me.Columns.Add(dcQ66AIntPassDed)


            dcQ66AEccedenza = New System.Data.DataColumn("Q66AEccedenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q66AEccedenza takes ordinal 300.
            Me.Columns.Add(dcQ66AEccedenza)


            dcQ80MaggCor = New System.Data.DataColumn("Q80MaggCor", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q80MaggCor takes ordinal 301.
            Me.Columns.Add(dcQ80MaggCor)


            dcQ80Imp = New System.Data.DataColumn("Q80Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q80Imp takes ordinal 302 and is the last column before the _Ires run.
            Me.Columns.Add(dcQ80Imp)


            ' This starts the set of columns ending in _Ires. Each one has the same type as bridator
            ' counterpart without the suffix. For example, N4Con_Ires and N7Tass_Ires are Int16
            ' and N7Ali_Ires is Decimal. The set covers only some of the base columns, and a few
            ' names differ beyond the suffix: N1DaRH8 pairs with N1DaRH8c1_Ires and Q62Detrazioni
            ' with Q62Detraz_Ires. Code that finds a partner by appending "_Ires" misses those
            ' pairs.
            dcCalc_Ires = New System.Data.DataColumn("Calc_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Calc_Ires takes ordinal 303. The main _Ires run covers 303 to 434, 132 columns.
            Me.Columns.Add(dcCalc_Ires)


            dcN1DaRF66_Ires = New System.Data.DataColumn("N1DaRF66_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRF66_Ires takes ordinal 304.
            Me.Columns.Add(dcN1DaRF66_Ires)


            dcN1DaRF_Ires = New System.Data.DataColumn("N1DaRF_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRF_Ires takes ordinal 305.
            Me.Columns.Add(dcN1DaRF_Ires)


            dcN1DaRF73_Ires = New System.Data.DataColumn("N1DaRF73_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRF73_Ires takes ordinal 306.
            Me.Columns.Add(dcN1DaRF73_Ires)


            dcN1DaRJ_Ires = New System.Data.DataColumn("N1DaRJ_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRJ_Ires takes ordinal 307.
            Me.Columns.Add(dcN1DaRJ_Ires)


            dcN1DaRH7c2_Ires = New System.Data.DataColumn("N1DaRH7c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRH7c2_Ires takes ordinal 308.
            Me.Columns.Add(dcN1DaRH7c2_Ires)


            dcN1DaRH7c1_Ires = New System.Data.DataColumn("N1DaRH7c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRH7c1_Ires takes ordinal 309.
            Me.Columns.Add(dcN1DaRH7c1_Ires)


            ' Named with c1, while bridator base counterpart is N1DaRH8. Pairing by suffix alone does
            ' not find this one.
            dcN1DaRH8c1_Ires = New System.Data.DataColumn("N1DaRH8c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRH8c1_Ires takes ordinal 310.
            Me.Columns.Add(dcN1DaRH8c1_Ires)


            dcN1DivSuccMan_Ires = New System.Data.DataColumn("N1DivSuccMan_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DivSuccMan_Ires takes ordinal 311.
            Me.Columns.Add(dcN1DivSuccMan_Ires)


            dcN1DivSucc_Ires = New System.Data.DataColumn("N1DivSucc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DivSucc_Ires takes ordinal 312.
            Me.Columns.Add(dcN1DivSucc_Ires)


            dcN1Legge112Man_Ires = New System.Data.DataColumn("N1Legge112Man_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1Legge112Man_Ires takes ordinal 313.
            Me.Columns.Add(dcN1Legge112Man_Ires)


            dcN1Legge112_Ires = New System.Data.DataColumn("N1Legge112_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1Legge112_Ires takes ordinal 314.
            Me.Columns.Add(dcN1Legge112_Ires)


            dcN1Lib_Ires = New System.Data.DataColumn("N1Lib_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1Lib_Ires takes ordinal 315.
            Me.Columns.Add(dcN1Lib_Ires)


            dcN1_Ires = New System.Data.DataColumn("N1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1_Ires takes ordinal 316.
            Me.Columns.Add(dcN1_Ires)


            dcN2DaRF66_Ires = New System.Data.DataColumn("N2DaRF66_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N2DaRF66_Ires takes ordinal 317.
            Me.Columns.Add(dcN2DaRF66_Ires)


            dcN2DaRF_Ires = New System.Data.DataColumn("N2DaRF_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N2DaRF_Ires takes ordinal 318.
            Me.Columns.Add(dcN2DaRF_Ires)


            dcN2DaRJ_Ires = New System.Data.DataColumn("N2DaRJ_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N2DaRJ_Ires takes ordinal 319.
            Me.Columns.Add(dcN2DaRJ_Ires)


            dcN2_Ires = New System.Data.DataColumn("N2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N2_Ires takes ordinal 320.
            Me.Columns.Add(dcN2_Ires)


            dcN3Limit_Ires = New System.Data.DataColumn("N3Limit_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N3Limit_Ires takes ordinal 321. The _Ires set jumps from N2 straight to the last
            ' three N3 columns.
            Me.Columns.Add(dcN3Limit_Ires)


            dcN3ImpEst_Ires = New System.Data.DataColumn("N3ImpEst_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N3ImpEst_Ires takes ordinal 322.
            Me.Columns.Add(dcN3ImpEst_Ires)


            dcN3_Ires = New System.Data.DataColumn("N3_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N3_Ires takes ordinal 323.
            Me.Columns.Add(dcN3_Ires)


            dcN4DaRF60_Ires = New System.Data.DataColumn("N4DaRF60_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N4DaRF60_Ires takes ordinal 324.
            Me.Columns.Add(dcN4DaRF60_Ires)


            dcN4DaRF72_Ires = New System.Data.DataColumn("N4DaRF72_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N4DaRF72_Ires takes ordinal 325.
            Me.Columns.Add(dcN4DaRF72_Ires)


            ' In this set N4Con_Ires comes before N4DiCui_Ires. In the base set N4DiCui precedes
            ' N4Con, so relative ordinals differ between the two groups.
            dcN4Con_Ires = New System.Data.DataColumn("N4Con_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' N4Con_Ires takes ordinal 326.
            Me.Columns.Add(dcN4Con_Ires)


            dcN4DiCui_Ires = New System.Data.DataColumn("N4DiCui_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N4DiCui_Ires takes ordinal 327.
            Me.Columns.Add(dcN4DiCui_Ires)


            dcN4PerdPiena_Ires = New System.Data.DataColumn("N4PerdPiena_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N4PerdPiena_Ires takes ordinal 328.
            Me.Columns.Add(dcN4PerdPiena_Ires)


            dcN4Ricevuta_Ires = New System.Data.DataColumn("N4Ricevuta_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N4Ricevuta_Ires takes ordinal 329.
            Me.Columns.Add(dcN4Ricevuta_Ires)


            dcN4_Ires = New System.Data.DataColumn("N4_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N4_Ires takes ordinal 330.
            Me.Columns.Add(dcN4_Ires)


            dcN5_daRH_Ires = New System.Data.DataColumn("N5_daRH_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5_daRH_Ires takes ordinal 331. No base column is named N5_daRH.
            Me.Columns.Add(dcN5_daRH_Ires)


            dcN5_daRA_Ires = New System.Data.DataColumn("N5_daRA_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5_daRA_Ires takes ordinal 332.
            Me.Columns.Add(dcN5_daRA_Ires)


            dcN5_daRB_Ires = New System.Data.DataColumn("N5_daRB_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5_daRB_Ires takes ordinal 333.
            Me.Columns.Add(dcN5_daRB_Ires)


            dcN5PerdNoComp_Ires = New System.Data.DataColumn("N5PerdNoComp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5PerdNoComp_Ires takes ordinal 334.
            Me.Columns.Add(dcN5PerdNoComp_Ires)


            dcN5PerdEsenti_Ires = New System.Data.DataColumn("N5PerdEsenti_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5PerdEsenti_Ires takes ordinal 335.
            Me.Columns.Add(dcN5PerdEsenti_Ires)


            dcN5_Ires = New System.Data.DataColumn("N5_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5_Ires takes ordinal 336.
            Me.Columns.Add(dcN5_Ires)


            dcN5ReddNetto_Ires = New System.Data.DataColumn("N5ReddNetto_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5ReddNetto_Ires takes ordinal 337.
            Me.Columns.Add(dcN5ReddNetto_Ires)


            dcN5_RH_Ires = New System.Data.DataColumn("N5_RH_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5_RH_Ires takes ordinal 338.
            Me.Columns.Add(dcN5_RH_Ires)


            dcN5AltriRedd_Ires = New System.Data.DataColumn("N5AltriRedd_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5AltriRedd_Ires takes ordinal 339.
            Me.Columns.Add(dcN5AltriRedd_Ires)


            dcN5RimbOneri_Ires = New System.Data.DataColumn("N5RimbOneri_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5RimbOneri_Ires takes ordinal 340.
            Me.Columns.Add(dcN5RimbOneri_Ires)


            dcN6DaRH14_Ires = New System.Data.DataColumn("N6DaRH14_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6DaRH14_Ires takes ordinal 341. N6DaRH9_Ires, which would follow it by base order,
            ' is added at 576.
            Me.Columns.Add(dcN6DaRH14_Ires)


            dcN6DaRF58_Ires = New System.Data.DataColumn("N6DaRF58_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6DaRF58_Ires takes ordinal 342.
            Me.Columns.Add(dcN6DaRF58_Ires)


            dcN6DaRF63_Ires = New System.Data.DataColumn("N6DaRF63_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6DaRF63_Ires takes ordinal 343.
            Me.Columns.Add(dcN6DaRF63_Ires)


            ' N6Ese_Ires has no counterpart without the suffix in this table.
            dcN6Ese_Ires = New System.Data.DataColumn("N6Ese_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6Ese_Ires takes ordinal 344.
            Me.Columns.Add(dcN6Ese_Ires)


            dcN6Redd_Ires = New System.Data.DataColumn("N6Redd_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6Redd_Ires takes ordinal 345.
            Me.Columns.Add(dcN6Redd_Ires)


            dcN6ACE_Ires = New System.Data.DataColumn("N6ACE_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6ACE_Ires takes ordinal 346.
            Me.Columns.Add(dcN6ACE_Ires)


            dcN6StartUp_Ires = New System.Data.DataColumn("N6StartUp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6StartUp_Ires takes ordinal 347.
            Me.Columns.Add(dcN6StartUp_Ires)


            dcN6Liberalita_Ires = New System.Data.DataColumn("N6Liberalita_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6Liberalita_Ires takes ordinal 348.
            Me.Columns.Add(dcN6Liberalita_Ires)


            dcN6ReddCompl_Ires = New System.Data.DataColumn("N6ReddCompl_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6ReddCompl_Ires takes ordinal 349.
            Me.Columns.Add(dcN6ReddCompl_Ires)


            dcN6CredImp_Ires = New System.Data.DataColumn("N6CredImp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6CredImp_Ires takes ordinal 350.
            Me.Columns.Add(dcN6CredImp_Ires)


            dcN6OneriDed_Ires = New System.Data.DataColumn("N6OneriDed_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6OneriDed_Ires takes ordinal 351.
            Me.Columns.Add(dcN6OneriDed_Ires)


            dcN6TerzoSettore_Ires = New System.Data.DataColumn("N6TerzoSettore_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6TerzoSettore_Ires takes ordinal 352.
            Me.Columns.Add(dcN6TerzoSettore_Ires)


            dcN6_Ires = New System.Data.DataColumn("N6_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6_Ires takes ordinal 353.
            Me.Columns.Add(dcN6_Ires)


            dcN7Tass_Ires = New System.Data.DataColumn("N7Tass_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' N7Tass_Ires takes ordinal 354. Here it heads the N7 group, whereas N7Tass is third
            ' in the base set.
            Me.Columns.Add(dcN7Tass_Ires)


            ' Int16 column with no counterpart outside the _Ires set. It sits just before
            ' N7DiCui_Ires.
            dcN7DiCui_IresFlag = New System.Data.DataColumn("N7DiCui_IresFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' N7DiCui_IresFlag takes ordinal 355. Its name contains "_Ires" but does not end with
            ' it, so an EndsWith("_Ires") test skips it. The same holds for N13_IresDaCE26 and
            ' N13_IresAltri.
            Me.Columns.Add(dcN7DiCui_IresFlag)


            dcN7DiCui_Ires = New System.Data.DataColumn("N7DiCui_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N7DiCui_Ires takes ordinal 356.
            Me.Columns.Add(dcN7DiCui_Ires)


            ' Decimal, matching N7Ali.
            dcN7Ali_Ires = New System.Data.DataColumn("N7Ali_Ires", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' N7Ali_Ires takes ordinal 357.
            Me.Columns.Add(dcN7Ali_Ires)


            dcN7_Ires = New System.Data.DataColumn("N7_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N7_Ires takes ordinal 358.
            Me.Columns.Add(dcN7_Ires)


            dcN8ADiCui_Ires = New System.Data.DataColumn("N8ADiCui_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N8ADiCui_Ires takes ordinal 359.
            Me.Columns.Add(dcN8ADiCui_Ires)


            dcN8A_Ires = New System.Data.DataColumn("N8A_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N8A_Ires takes ordinal 360.
            Me.Columns.Add(dcN8A_Ires)


            dcN9_Ires = New System.Data.DataColumn("N9_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N9_Ires takes ordinal 361.
            Me.Columns.Add(dcN9_Ires)


            dcN10Startup_Ires = New System.Data.DataColumn("N10Startup_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10Startup_Ires takes ordinal 362.
            Me.Columns.Add(dcN10Startup_Ires)


            dcN10ErogLib_Ires = New System.Data.DataColumn("N10ErogLib_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10ErogLib_Ires takes ordinal 363.
            Me.Columns.Add(dcN10ErogLib_Ires)


            dcN10DetrArt151_Ires = New System.Data.DataColumn("N10DetrArt151_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10DetrArt151_Ires takes ordinal 364.
            Me.Columns.Add(dcN10DetrArt151_Ires)


            dcN10VeicElettr_Ires = New System.Data.DataColumn("N10VeicElettr_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10VeicElettr_Ires takes ordinal 365.
            Me.Columns.Add(dcN10VeicElettr_Ires)


            dcN10OspGalliera_Ires = New System.Data.DataColumn("N10OspGalliera_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10OspGalliera_Ires takes ordinal 366.
            Me.Columns.Add(dcN10OspGalliera_Ires)


            dcN10_Ires = New System.Data.DataColumn("N10_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10_Ires takes ordinal 367.
            Me.Columns.Add(dcN10_Ires)


            ' N11DaTR_Ires has no base counterpart here. N11 has only N11RimbOneri and N11.
            dcN11DaTR_Ires = New System.Data.DataColumn("N11DaTR_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N11DaTR_Ires takes ordinal 368.
            Me.Columns.Add(dcN11DaTR_Ires)


            dcN11RimbOneri_Ires = New System.Data.DataColumn("N11RimbOneri_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N11RimbOneri_Ires takes ordinal 369.
            Me.Columns.Add(dcN11RimbOneri_Ires)


            dcN11_Ires = New System.Data.DataColumn("N11_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N11_Ires takes ordinal 370.
            Me.Columns.Add(dcN11_Ires)


            dcN12_Ires = New System.Data.DataColumn("N12_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N12_Ires takes ordinal 371.
            Me.Columns.Add(dcN12_Ires)


            ' N13_IresDaCE26 and N13_IresAltri put the suffix inside the name, unlike the rest of
            ' this set.
            dcN13_IresDaCE26 = New System.Data.DataColumn("N13_IresDaCE26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N13_IresDaCE26 takes ordinal 372.
            Me.Columns.Add(dcN13_IresDaCE26)


            dcN13_IresAltri = New System.Data.DataColumn("N13_IresAltri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N13_IresAltri takes ordinal 373.
            Me.Columns.Add(dcN13_IresAltri)


            dcN13_Ires = New System.Data.DataColumn("N13_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N13_Ires takes ordinal 374.
            Me.Columns.Add(dcN13_Ires)


            dcN14DiCuiAbr_Ires = New System.Data.DataColumn("N14DiCuiAbr_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14DiCuiAbr_Ires takes ordinal 375.
            Me.Columns.Add(dcN14DiCuiAbr_Ires)


            dcN14ArtBonus_Ires = New System.Data.DataColumn("N14ArtBonus_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14ArtBonus_Ires takes ordinal 376.
            Me.Columns.Add(dcN14ArtBonus_Ires)


            dcN14SchoolBonus_Ires = New System.Data.DataColumn("N14SchoolBonus_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14SchoolBonus_Ires takes ordinal 377.
            Me.Columns.Add(dcN14SchoolBonus_Ires)


            dcN14SportBonus_Ires = New System.Data.DataColumn("N14SportBonus_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14SportBonus_Ires takes ordinal 378.
            Me.Columns.Add(dcN14SportBonus_Ires)


            dcN14BonificaAmb_Ires = New System.Data.DataColumn("N14BonificaAmb_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14BonificaAmb_Ires takes ordinal 379.
            Me.Columns.Add(dcN14BonificaAmb_Ires)


            dcN14AlloggiSoc_Ires = New System.Data.DataColumn("N14AlloggiSoc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14AlloggiSoc_Ires takes ordinal 380.
            Me.Columns.Add(dcN14AlloggiSoc_Ires)


            dcN14Fondazioni_Ires = New System.Data.DataColumn("N14Fondazioni_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14Fondazioni_Ires takes ordinal 381.
            Me.Columns.Add(dcN14Fondazioni_Ires)


            dcN14SocialBonus_Ires = New System.Data.DataColumn("N14SocialBonus_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14SocialBonus_Ires takes ordinal 382.
            Me.Columns.Add(dcN14SocialBonus_Ires)


            dcN14AltriCred_Ires = New System.Data.DataColumn("N14AltriCred_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14AltriCred_Ires takes ordinal 383.
            Me.Columns.Add(dcN14AltriCred_Ires)


            dcN14_Ires = New System.Data.DataColumn("N14_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14_Ires takes ordinal 384.
            Me.Columns.Add(dcN14_Ires)


            dcN15RitNonUt_Ires = New System.Data.DataColumn("N15RitNonUt_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N15RitNonUt_Ires takes ordinal 385.
            Me.Columns.Add(dcN15RitNonUt_Ires)


            dcN15_Ires = New System.Data.DataColumn("N15_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N15_Ires takes ordinal 386.
            Me.Columns.Add(dcN15_Ires)


            dcN16_Ires = New System.Data.DataColumn("N16_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N16_Ires takes ordinal 387.
            Me.Columns.Add(dcN16_Ires)


            dcN17_Ires = New System.Data.DataColumn("N17_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N17_Ires takes ordinal 388. No _Ires column follows for N18 to N25.
            Me.Columns.Add(dcN17_Ires)


            dcQ43Reddito_Ires = New System.Data.DataColumn("Q43Reddito_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43Reddito_Ires takes ordinal 389.
            Me.Columns.Add(dcQ43Reddito_Ires)


            dcQ43Perdita_Ires = New System.Data.DataColumn("Q43Perdita_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43Perdita_Ires takes ordinal 390.
            Me.Columns.Add(dcQ43Perdita_Ires)


            dcQ43CredImp_Ires = New System.Data.DataColumn("Q43CredImp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43CredImp_Ires takes ordinal 391.
            Me.Columns.Add(dcQ43CredImp_Ires)


            dcQ43Flagc1_Ires = New System.Data.DataColumn("Q43Flagc1_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Q43Flagc1_Ires takes ordinal 392.
            Me.Columns.Add(dcQ43Flagc1_Ires)


            dcQ43c1_Ires = New System.Data.DataColumn("Q43c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c1_Ires takes ordinal 393.
            Me.Columns.Add(dcQ43c1_Ires)


            dcQ43c2_Ires = New System.Data.DataColumn("Q43c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c2_Ires takes ordinal 394.
            Me.Columns.Add(dcQ43c2_Ires)


            dcQ43c3_Ires = New System.Data.DataColumn("Q43c3_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c3_Ires takes ordinal 395.
            Me.Columns.Add(dcQ43c3_Ires)


            dcQ43Rip_Ires = New System.Data.DataColumn("Q43Rip_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Q43Rip_Ires takes ordinal 396.
            Me.Columns.Add(dcQ43Rip_Ires)


            dcQ43c4_Ires = New System.Data.DataColumn("Q43c4_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c4_Ires takes ordinal 397.
            Me.Columns.Add(dcQ43c4_Ires)


            dcQ43c5_Ires = New System.Data.DataColumn("Q43c5_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c5_Ires takes ordinal 398.
            Me.Columns.Add(dcQ43c5_Ires)


            dcQ43c6_Ires = New System.Data.DataColumn("Q43c6_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c6_Ires takes ordinal 399.
            Me.Columns.Add(dcQ43c6_Ires)


            dcQ43c7_Ires = New System.Data.DataColumn("Q43c7_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c7_Ires takes ordinal 400.
            Me.Columns.Add(dcQ43c7_Ires)


            dcQ43c8_Ires = New System.Data.DataColumn("Q43c8_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c8_Ires takes ordinal 401.
            Me.Columns.Add(dcQ43c8_Ires)


            dcQ43c9_Ires = New System.Data.DataColumn("Q43c9_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c9_Ires takes ordinal 402.
            Me.Columns.Add(dcQ43c9_Ires)


            dcQ43c10_Ires = New System.Data.DataColumn("Q43c10_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c10_Ires takes ordinal 403.
            Me.Columns.Add(dcQ43c10_Ires)


            dcQ43c11_Ires = New System.Data.DataColumn("Q43c11_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c11_Ires takes ordinal 404.
            Me.Columns.Add(dcQ43c11_Ires)


            dcQ43c12_Ires = New System.Data.DataColumn("Q43c12_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c12_Ires takes ordinal 405.
            Me.Columns.Add(dcQ43c12_Ires)


            dcQ43AltreDetr_Ires = New System.Data.DataColumn("Q43AltreDetr_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43AltreDetr_Ires takes ordinal 406.
            Me.Columns.Add(dcQ43AltreDetr_Ires)


            dcQ43c13_Ires = New System.Data.DataColumn("Q43c13_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c13_Ires takes ordinal 407.
            Me.Columns.Add(dcQ43c13_Ires)


            dcQ43c14_Ires = New System.Data.DataColumn("Q43c14_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c14_Ires takes ordinal 408.
            Me.Columns.Add(dcQ43c14_Ires)


            dcQ43AlloggiSoc_Ires = New System.Data.DataColumn("Q43AlloggiSoc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43AlloggiSoc_Ires takes ordinal 409.
            Me.Columns.Add(dcQ43AlloggiSoc_Ires)


            dcQ43AltriCre_Ires = New System.Data.DataColumn("Q43AltriCre_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43AltriCre_Ires takes ordinal 410.
            Me.Columns.Add(dcQ43AltriCre_Ires)


            dcQ43c15_Ires = New System.Data.DataColumn("Q43c15_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c15_Ires takes ordinal 411.
            Me.Columns.Add(dcQ43c15_Ires)


            ' Q43ImpAcc_Ires and Q62ImpAcc_Ires have no base counterparts. The base groups keep
            ' the IAcc/IIAcc Decimal quartet instead.
            dcQ43ImpAcc_Ires = New System.Data.DataColumn("Q43ImpAcc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43ImpAcc_Ires takes ordinal 412. It is Int64, so unlike the base Decimal quartet it
            ' holds whole numbers only.
            Me.Columns.Add(dcQ43ImpAcc_Ires)


            dcQ62Redd_Ires = New System.Data.DataColumn("Q62Redd_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Redd_Ires takes ordinal 413.
            Me.Columns.Add(dcQ62Redd_Ires)


            dcQ62ImpEst_Ires = New System.Data.DataColumn("Q62ImpEst_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62ImpEst_Ires takes ordinal 414.
            Me.Columns.Add(dcQ62ImpEst_Ires)


            dcQ62Totale_Ires = New System.Data.DataColumn("Q62Totale_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Totale_Ires takes ordinal 415.
            Me.Columns.Add(dcQ62Totale_Ires)


            dcQ62Fondi_Ires = New System.Data.DataColumn("Q62Fondi_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Fondi_Ires takes ordinal 416.
            Me.Columns.Add(dcQ62Fondi_Ires)


            dcQ62Rip_Ires = New System.Data.DataColumn("Q62Rip_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Q62Rip_Ires takes ordinal 417.
            Me.Columns.Add(dcQ62Rip_Ires)


            dcQ62PerdLim_Ires = New System.Data.DataColumn("Q62PerdLim_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62PerdLim_Ires takes ordinal 418.
            Me.Columns.Add(dcQ62PerdLim_Ires)


            dcQ62PerdPiena_Ires = New System.Data.DataColumn("Q62PerdPiena_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62PerdPiena_Ires takes ordinal 419.
            Me.Columns.Add(dcQ62PerdPiena_Ires)


            dcQ62StartUp_Ires = New System.Data.DataColumn("Q62StartUp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62StartUp_Ires takes ordinal 420.
            Me.Columns.Add(dcQ62StartUp_Ires)


            dcQ62ACE_Ires = New System.Data.DataColumn("Q62ACE_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62ACE_Ires takes ordinal 421.
            Me.Columns.Add(dcQ62ACE_Ires)


            dcQ62TerzoSettore_Ires = New System.Data.DataColumn("Q62TerzoSettore_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62TerzoSettore_Ires takes ordinal 422.
            Me.Columns.Add(dcQ62TerzoSettore_Ires)


            dcQ62Imponibile_Ires = New System.Data.DataColumn("Q62Imponibile_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Imponibile_Ires takes ordinal 423.
            Me.Columns.Add(dcQ62Imponibile_Ires)


            dcQ62Imposta_Ires = New System.Data.DataColumn("Q62Imposta_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Imposta_Ires takes ordinal 424.
            Me.Columns.Add(dcQ62Imposta_Ires)


            dcQ62Startup2_Ires = New System.Data.DataColumn("Q62Startup2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Startup2_Ires takes ordinal 425.
            Me.Columns.Add(dcQ62Startup2_Ires)


            dcQ62ErogLib_Ires = New System.Data.DataColumn("Q62ErogLib_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62ErogLib_Ires takes ordinal 426.
            Me.Columns.Add(dcQ62ErogLib_Ires)


            dcQ62AltrDet_Ires = New System.Data.DataColumn("Q62AltrDet_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62AltrDet_Ires takes ordinal 427.
            Me.Columns.Add(dcQ62AltrDet_Ires)


            ' Shortened to Q62Detraz_Ires, while the base column is Q62Detrazioni.
            dcQ62Detraz_Ires = New System.Data.DataColumn("Q62Detraz_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Detraz_Ires takes ordinal 428.
            Me.Columns.Add(dcQ62Detraz_Ires)


            dcQ62ImpNetta_Ires = New System.Data.DataColumn("Q62ImpNetta_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62ImpNetta_Ires takes ordinal 429.
            Me.Columns.Add(dcQ62ImpNetta_Ires)


            dcQ62CredImpRit_Ires = New System.Data.DataColumn("Q62CredImpRit_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62CredImpRit_Ires takes ordinal 430.
            Me.Columns.Add(dcQ62CredImpRit_Ires)


            dcQ62AlloggiSoc_Ires = New System.Data.DataColumn("Q62AlloggiSoc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62AlloggiSoc_Ires takes ordinal 431.
            Me.Columns.Add(dcQ62AlloggiSoc_Ires)


            dcQ62AltriCre_Ires = New System.Data.DataColumn("Q62AltriCre_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62AltriCre_Ires takes ordinal 432.
            Me.Columns.Add(dcQ62AltriCre_Ires)


            dcQ62ImpAcc_Ires = New System.Data.DataColumn("Q62ImpAcc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62ImpAcc_Ires takes ordinal 433, Int64 like Q43ImpAcc_Ires.
            Me.Columns.Add(dcQ62ImpAcc_Ires)


            ' Q62ReddRF_Ires closes the _Ires run, apart from N6DaRH9_Ires, which is added much
            ' later.
            dcQ62ReddRF_Ires = New System.Data.DataColumn("Q62ReddRF_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62ReddRF_Ires takes ordinal 434.
            Me.Columns.Add(dcQ62ReddRF_Ires)


            ' Single-character text. Longer values are rejected when assigned.
            dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcForzaDati.MaxLength = 1
            ' ForzaDati takes ordinal 435.
            Me.Columns.Add(dcForzaDati)


            ' Int16. The 32767 limit applies.
            dcProvenienza = New System.Data.DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Provenienza takes ordinal 436.
            Me.Columns.Add(dcProvenienza)


            ' Single-character text, same rule as ForzaDati.
            dcForzaQuadroSocNoOp = New System.Data.DataColumn("ForzaQuadroSocNoOp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcForzaQuadroSocNoOp.MaxLength = 1
            ' ForzaQuadroSocNoOp takes ordinal 437.
            Me.Columns.Add(dcForzaQuadroSocNoOp)


            ' The S_ columns start with three one-character strings, then switch to Int16. Values
            ' for the first three must be text of length 0 or 1. The rest take small integers.
            dcS_StartUp = New System.Data.DataColumn("S_StartUp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS_StartUp.MaxLength = 1
            ' S_StartUp takes ordinal 438. Assigning a number such as 1 to this String column
            ' stores the text "1", which still fits the one-character limit.
            Me.Columns.Add(dcS_StartUp)


            dcS_Impegno = New System.Data.DataColumn("S_Impegno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS_Impegno.MaxLength = 1
            ' S_Impegno takes ordinal 439.
            Me.Columns.Add(dcS_Impegno)


            dcS_SogNoObb = New System.Data.DataColumn("S_SogNoObb", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS_SogNoObb.MaxLength = 1
            ' S_SogNoObb takes ordinal 440 and is the last String column of the S_ group.
            Me.Columns.Add(dcS_SogNoObb)


            ' From here to S_CasiPar every S_ column is Int16.
            dcS_CausaEscl = New System.Data.DataColumn("S_CausaEscl", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' S_CausaEscl takes ordinal 441, the first of six Int16 S_ columns that run to 446.
            Me.Columns.Add(dcS_CausaEscl)


            dcS_CausaDisap = New System.Data.DataColumn("S_CausaDisap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' S_CausaDisap takes ordinal 442.
            Me.Columns.Add(dcS_CausaDisap)


            dcS_SocNonOp = New System.Data.DataColumn("S_SocNonOp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' S_SocNonOp takes ordinal 443.
            Me.Columns.Add(dcS_SocNonOp)


            dcS_Irap = New System.Data.DataColumn("S_Irap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' S_Irap takes ordinal 444.
            Me.Columns.Add(dcS_Irap)


            dcS_IVA = New System.Data.DataColumn("S_IVA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' S_IVA takes ordinal 445.
            Me.Columns.Add(dcS_IVA)


            dcS_CasiPar = New System.Data.DataColumn("S_CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' S_CasiPar takes ordinal 446.
            Me.Columns.Add(dcS_CasiPar)


            ' The A2020 block has one Int16 column (GG) and nine Int64 columns. The same ten names
            ' repeat with A2021 and A2022. Keeping the three blocks in identical order lets code
            ' step between years by a fixed offset of ten columns.
            dcA2020_GG = New System.Data.DataColumn("A2020_GG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' A2020_GG takes ordinal 447. The A2021 and A2022 blocks start at 457 and 467.
            Me.Columns.Add(dcA2020_GG)


            dcA2020_Beni = New System.Data.DataColumn("A2020_Beni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2020_Beni takes ordinal 448. In each year block, Beni sits one position after GG.
            Me.Columns.Add(dcA2020_Beni)


            dcA2020_ImmA10 = New System.Data.DataColumn("A2020_ImmA10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2020_ImmA10 takes ordinal 449.
            Me.Columns.Add(dcA2020_ImmA10)


            dcA2020_ImmAb = New System.Data.DataColumn("A2020_ImmAb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2020_ImmAb takes ordinal 450.
            Me.Columns.Add(dcA2020_ImmAb)


            dcA2020_Imm = New System.Data.DataColumn("A2020_Imm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2020_Imm takes ordinal 451. "A2020_Imm" is a prefix of the ImmA10 and ImmAb names,
            ' so StartsWith on it matches three columns.
            Me.Columns.Add(dcA2020_Imm)


            dcA2020_Altre = New System.Data.DataColumn("A2020_Altre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2020_Altre takes ordinal 452.
            Me.Columns.Add(dcA2020_Altre)


            dcA2020_Ricavi = New System.Data.DataColumn("A2020_Ricavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2020_Ricavi takes ordinal 453.
            Me.Columns.Add(dcA2020_Ricavi)


            dcA2020_IncRim = New System.Data.DataColumn("A2020_IncRim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2020_IncRim takes ordinal 454.
            Me.Columns.Add(dcA2020_IncRim)


            dcA2020_Prov = New System.Data.DataColumn("A2020_Prov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2020_Prov takes ordinal 455.
            Me.Columns.Add(dcA2020_Prov)


            dcA2020_Comuni = New System.Data.DataColumn("A2020_Comuni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2020_Comuni takes ordinal 456 and closes the first year block.
            Me.Columns.Add(dcA2020_Comuni)


            ' Same layout as the A2020 block.
            dcA2021_GG = New System.Data.DataColumn("A2021_GG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' A2021_GG takes ordinal 457.
            Me.Columns.Add(dcA2021_GG)


            dcA2021_Beni = New System.Data.DataColumn("A2021_Beni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2021_Beni takes ordinal 458.
            Me.Columns.Add(dcA2021_Beni)


            dcA2021_ImmA10 = New System.Data.DataColumn("A2021_ImmA10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2021_ImmA10 takes ordinal 459.
            Me.Columns.Add(dcA2021_ImmA10)


            dcA2021_ImmAb = New System.Data.DataColumn("A2021_ImmAb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2021_ImmAb takes ordinal 460.
            Me.Columns.Add(dcA2021_ImmAb)


            dcA2021_Imm = New System.Data.DataColumn("A2021_Imm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2021_Imm takes ordinal 461.
            Me.Columns.Add(dcA2021_Imm)


            dcA2021_Altre = New System.Data.DataColumn("A2021_Altre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2021_Altre takes ordinal 462.
            Me.Columns.Add(dcA2021_Altre)


            dcA2021_Ricavi = New System.Data.DataColumn("A2021_Ricavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2021_Ricavi takes ordinal 463.
            Me.Columns.Add(dcA2021_Ricavi)


            dcA2021_IncRim = New System.Data.DataColumn("A2021_IncRim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2021_IncRim takes ordinal 464.
            Me.Columns.Add(dcA2021_IncRim)


            dcA2021_Prov = New System.Data.DataColumn("A2021_Prov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2021_Prov takes ordinal 465.
            Me.Columns.Add(dcA2021_Prov)


            dcA2021_Comuni = New System.Data.DataColumn("A2021_Comuni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2021_Comuni takes ordinal 466.
            Me.Columns.Add(dcA2021_Comuni)


            ' Same layout as the A2020 and A2021 blocks.
            dcA2022_GG = New System.Data.DataColumn("A2022_GG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' A2022_GG takes ordinal 467.
            Me.Columns.Add(dcA2022_GG)


            dcA2022_Beni = New System.Data.DataColumn("A2022_Beni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2022_Beni takes ordinal 468.
            Me.Columns.Add(dcA2022_Beni)


            dcA2022_ImmA10 = New System.Data.DataColumn("A2022_ImmA10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2022_ImmA10 takes ordinal 469.
            Me.Columns.Add(dcA2022_ImmA10)


            dcA2022_ImmAb = New System.Data.DataColumn("A2022_ImmAb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2022_ImmAb takes ordinal 470.
            Me.Columns.Add(dcA2022_ImmAb)


            dcA2022_Imm = New System.Data.DataColumn("A2022_Imm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2022_Imm takes ordinal 471.
            Me.Columns.Add(dcA2022_Imm)


            dcA2022_Altre = New System.Data.DataColumn("A2022_Altre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2022_Altre takes ordinal 472.
            Me.Columns.Add(dcA2022_Altre)


            dcA2022_Ricavi = New System.Data.DataColumn("A2022_Ricavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2022_Ricavi takes ordinal 473.
            Me.Columns.Add(dcA2022_Ricavi)


            dcA2022_IncRim = New System.Data.DataColumn("A2022_IncRim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2022_IncRim takes ordinal 474.
            Me.Columns.Add(dcA2022_IncRim)


            dcA2022_Prov = New System.Data.DataColumn("A2022_Prov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2022_Prov takes ordinal 475.
            Me.Columns.Add(dcA2022_Prov)


            dcA2022_Comuni = New System.Data.DataColumn("A2022_Comuni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' A2022_Comuni takes ordinal 476 and closes the year blocks.
            Me.Columns.Add(dcA2022_Comuni)


            ' The Med_ block repeats the nine Int64 names of the year blocks without GG, so it is
            ' nine columns long, not ten.
            dcMed_Beni = New System.Data.DataColumn("Med_Beni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Med_Beni takes ordinal 477, nine positions after A2022_Beni at 468 rather than ten,
            ' because the Med_ block has no GG column. Med_X therefore sits at A2022_X + 9.
            Me.Columns.Add(dcMed_Beni)


            dcMed_ImmA10 = New System.Data.DataColumn("Med_ImmA10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Med_ImmA10 takes ordinal 478.
            Me.Columns.Add(dcMed_ImmA10)


            dcMed_ImmAb = New System.Data.DataColumn("Med_ImmAb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Med_ImmAb takes ordinal 479.
            Me.Columns.Add(dcMed_ImmAb)


            dcMed_Imm = New System.Data.DataColumn("Med_Imm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Med_Imm takes ordinal 480.
            Me.Columns.Add(dcMed_Imm)


            dcMed_Altre = New System.Data.DataColumn("Med_Altre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Med_Altre takes ordinal 481.
            Me.Columns.Add(dcMed_Altre)


            dcMed_Ricavi = New System.Data.DataColumn("Med_Ricavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Med_Ricavi takes ordinal 482.
            Me.Columns.Add(dcMed_Ricavi)


            dcMed_IncRim = New System.Data.DataColumn("Med_IncRim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Med_IncRim takes ordinal 483.
            Me.Columns.Add(dcMed_IncRim)


            dcMed_Prov = New System.Data.DataColumn("Med_Prov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Med_Prov takes ordinal 484.
            Me.Columns.Add(dcMed_Prov)


            dcMed_Comuni = New System.Data.DataColumn("Med_Comuni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Med_Comuni takes ordinal 485.
            Me.Columns.Add(dcMed_Comuni)


            ' Int16, placed between the Med_ block and the S117 columns.
            dcRip_Bil = New System.Data.DataColumn("Rip_Bil", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Rip_Bil takes ordinal 486.
            Me.Columns.Add(dcRip_Bil)


            ' S117 to S122 each contribute a c1 and a c4 column, in that order. S123 instead has
            ' c2, c3 and c5, so the pattern changes at S123.
            dcS117_c1 = New System.Data.DataColumn("S117_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S117_c1 takes ordinal 487. For S117 to S122, the c1 column of S(117+k) sits at 487 +
            ' 2k, with its c4 right after. For example, S120_c1 is at 493 and S120_c4 at 494.
            Me.Columns.Add(dcS117_c1)


            dcS117_c4 = New System.Data.DataColumn("S117_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S117_c4 takes ordinal 488.
            Me.Columns.Add(dcS117_c4)


            dcS118_c1 = New System.Data.DataColumn("S118_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S118_c1 takes ordinal 489.
            Me.Columns.Add(dcS118_c1)


            dcS118_c4 = New System.Data.DataColumn("S118_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S118_c4 takes ordinal 490.
            Me.Columns.Add(dcS118_c4)


            dcS119_c1 = New System.Data.DataColumn("S119_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S119_c1 takes ordinal 491.
            Me.Columns.Add(dcS119_c1)


            dcS119_c4 = New System.Data.DataColumn("S119_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S119_c4 takes ordinal 492.
            Me.Columns.Add(dcS119_c4)


            dcS120_c1 = New System.Data.DataColumn("S120_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S120_c1 takes ordinal 493.
            Me.Columns.Add(dcS120_c1)


            dcS120_c4 = New System.Data.DataColumn("S120_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S120_c4 takes ordinal 494.
            Me.Columns.Add(dcS120_c4)


            dcS121_c1 = New System.Data.DataColumn("S121_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S121_c1 takes ordinal 495.
            Me.Columns.Add(dcS121_c1)


            dcS121_c4 = New System.Data.DataColumn("S121_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S121_c4 takes ordinal 496.
            Me.Columns.Add(dcS121_c4)


            dcS122_c1 = New System.Data.DataColumn("S122_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S122_c1 takes ordinal 497.
            Me.Columns.Add(dcS122_c1)


            dcS122_c4 = New System.Data.DataColumn("S122_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S122_c4 takes ordinal 498.
            Me.Columns.Add(dcS122_c4)


            dcS123_c2 = New System.Data.DataColumn("S123_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S123_c2 takes ordinal 499. The 487 + 2k rule stops here.
            Me.Columns.Add(dcS123_c2)


            dcS123_c3 = New System.Data.DataColumn("S123_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S123_c3 takes ordinal 500.
            Me.Columns.Add(dcS123_c3)


            dcS123_c5 = New System.Data.DataColumn("S123_c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S123_c5 takes ordinal 501.
            Me.Columns.Add(dcS123_c5)


            ' S124Agev and S124VarAum come before S124 itself, following the
            ' component-before-total order used by the N groups.
            dcS124Agev = New System.Data.DataColumn("S124Agev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S124Agev takes ordinal 502.
            Me.Columns.Add(dcS124Agev)


            dcS124VarAum = New System.Data.DataColumn("S124VarAum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S124VarAum takes ordinal 503.
            Me.Columns.Add(dcS124VarAum)


            dcS124 = New System.Data.DataColumn("S124", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S124 takes ordinal 504.
            Me.Columns.Add(dcS124)


            dcS125 = New System.Data.DataColumn("S125", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S125 takes ordinal 505 and stands alone.
            Me.Columns.Add(dcS125)


            ' Single-character text between the S columns and the TR instalment block.
            dcSoggOp = New System.Data.DataColumn("SoggOp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSoggOp.MaxLength = 1
            ' SoggOp takes ordinal 506.
            Me.Columns.Add(dcSoggOp)


            ' The TR block has ImpRat and Rata as Int64. The second to fifth instalments each have
            ' a Decimal triple of Rata, RataInt and RataTot, in that order. The block is 14
            ' columns long.
            dcTR_ImpRat = New System.Data.DataColumn("TR_ImpRat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' TR_ImpRat takes ordinal 507. The _Com and _Add copies of this column sit at 521 and
            ' 535, so any TR column maps to its _Com twin at +14 and its _Add twin at +28.
            Me.Columns.Add(dcTR_ImpRat)


            dcTR_Rata = New System.Data.DataColumn("TR_Rata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' TR_Rata takes ordinal 508.
            Me.Columns.Add(dcTR_Rata)


            ' From here the instalment figures are Decimal, so they can carry fractional amounts,
            ' unlike ImpRat and Rata above.
            dcTR_IIRata = New System.Data.DataColumn("TR_IIRata", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIRata takes ordinal 509. Each instalment triple starts three positions after the
            ' previous one, so the Rata column for instalment k (2 to 5) sits at 509 + 3(k − 2).
            ' For example, TR_IVRata sits at 515.
            Me.Columns.Add(dcTR_IIRata)


            dcTR_IIRataInt = New System.Data.DataColumn("TR_IIRataInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIRataInt takes ordinal 510.
            Me.Columns.Add(dcTR_IIRataInt)


            dcTR_IIRataTot = New System.Data.DataColumn("TR_IIRataTot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIRataTot takes ordinal 511.
            Me.Columns.Add(dcTR_IIRataTot)


            dcTR_IIIRata = New System.Data.DataColumn("TR_IIIRata", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIIRata takes ordinal 512.
            Me.Columns.Add(dcTR_IIIRata)


            dcTR_IIIRataInt = New System.Data.DataColumn("TR_IIIRataInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIIRataInt takes ordinal 513.
            Me.Columns.Add(dcTR_IIIRataInt)


            dcTR_IIIRataTot = New System.Data.DataColumn("TR_IIIRataTot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIIRataTot takes ordinal 514.
            Me.Columns.Add(dcTR_IIIRataTot)


            dcTR_IVRata = New System.Data.DataColumn("TR_IVRata", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IVRata takes ordinal 515. "TR_IVRata" does not start with "TR_IIRata", but
            ' "TR_IIIRata" does start with "TR_II", so prefix tests on roman numerals need the
            ' full stem.
            Me.Columns.Add(dcTR_IVRata)


            dcTR_IVRataInt = New System.Data.DataColumn("TR_IVRataInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IVRataInt takes ordinal 516.
            Me.Columns.Add(dcTR_IVRataInt)


            dcTR_IVRataTot = New System.Data.DataColumn("TR_IVRataTot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IVRataTot takes ordinal 517.
            Me.Columns.Add(dcTR_IVRataTot)


            dcTR_VRata = New System.Data.DataColumn("TR_VRata", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_VRata takes ordinal 518.
            Me.Columns.Add(dcTR_VRata)


            dcTR_VRataInt = New System.Data.DataColumn("TR_VRataInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_VRataInt takes ordinal 519.
            Me.Columns.Add(dcTR_VRataInt)


            dcTR_VRataTot = New System.Data.DataColumn("TR_VRataTot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_VRataTot takes ordinal 520 and closes the first TR block.
            Me.Columns.Add(dcTR_VRataTot)


            ' The _Com block repeats the 14-column TR layout, types included.
            dcTR_ImpRat_Com = New System.Data.DataColumn("TR_ImpRat_Com", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' TR_ImpRat_Com takes ordinal 521.
            Me.Columns.Add(dcTR_ImpRat_Com)


            dcTR_Rata_Com = New System.Data.DataColumn("TR_Rata_Com", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' TR_Rata_Com takes ordinal 522.
            Me.Columns.Add(dcTR_Rata_Com)


            dcTR_IIRata_Com = New System.Data.DataColumn("TR_IIRata_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIRata_Com takes ordinal 523.
            Me.Columns.Add(dcTR_IIRata_Com)


            dcTR_IIRataInt_Com = New System.Data.DataColumn("TR_IIRataInt_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIRataInt_Com takes ordinal 524.
            Me.Columns.Add(dcTR_IIRataInt_Com)


            dcTR_IIRataTot_Com = New System.Data.DataColumn("TR_IIRataTot_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIRataTot_Com takes ordinal 525.
            Me.Columns.Add(dcTR_IIRataTot_Com)


            dcTR_IIIRata_Com = New System.Data.DataColumn("TR_IIIRata_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIIRata_Com takes ordinal 526.
            Me.Columns.Add(dcTR_IIIRata_Com)


            dcTR_IIIRataInt_Com = New System.Data.DataColumn("TR_IIIRataInt_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIIRataInt_Com takes ordinal 527.
            Me.Columns.Add(dcTR_IIIRataInt_Com)


            dcTR_IIIRataTot_Com = New System.Data.DataColumn("TR_IIIRataTot_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIIRataTot_Com takes ordinal 528.
            Me.Columns.Add(dcTR_IIIRataTot_Com)


            dcTR_IVRata_Com = New System.Data.DataColumn("TR_IVRata_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IVRata_Com takes ordinal 529.
            Me.Columns.Add(dcTR_IVRata_Com)


            dcTR_IVRataInt_Com = New System.Data.DataColumn("TR_IVRataInt_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IVRataInt_Com takes ordinal 530.
            Me.Columns.Add(dcTR_IVRataInt_Com)


            dcTR_IVRataTot_Com = New System.Data.DataColumn("TR_IVRataTot_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IVRataTot_Com takes ordinal 531.
            Me.Columns.Add(dcTR_IVRataTot_Com)


            dcTR_VRata_Com = New System.Data.DataColumn("TR_VRata_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_VRata_Com takes ordinal 532.
            Me.Columns.Add(dcTR_VRata_Com)


            dcTR_VRataInt_Com = New System.Data.DataColumn("TR_VRataInt_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_VRataInt_Com takes ordinal 533.
            Me.Columns.Add(dcTR_VRataInt_Com)


            dcTR_VRataTot_Com = New System.Data.DataColumn("TR_VRataTot_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_VRataTot_Com takes ordinal 534.
            Me.Columns.Add(dcTR_VRataTot_Com)


            ' The _Add block repeats the same 14-column layout a third time. The three blocks stay
            ' aligned column for column.
            dcTR_ImpRat_Add = New System.Data.DataColumn("TR_ImpRat_Add", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' TR_ImpRat_Add takes ordinal 535.
            Me.Columns.Add(dcTR_ImpRat_Add)


            dcTR_Rata_Add = New System.Data.DataColumn("TR_Rata_Add", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' TR_Rata_Add takes ordinal 536.
            Me.Columns.Add(dcTR_Rata_Add)


            dcTR_IIRata_Add = New System.Data.DataColumn("TR_IIRata_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIRata_Add takes ordinal 537.
            Me.Columns.Add(dcTR_IIRata_Add)


            dcTR_IIRataInt_Add = New System.Data.DataColumn("TR_IIRataInt_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIRataInt_Add takes ordinal 538.
            Me.Columns.Add(dcTR_IIRataInt_Add)


            dcTR_IIRataTot_Add = New System.Data.DataColumn("TR_IIRataTot_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIRataTot_Add takes ordinal 539.
            Me.Columns.Add(dcTR_IIRataTot_Add)


            dcTR_IIIRata_Add = New System.Data.DataColumn("TR_IIIRata_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIIRata_Add takes ordinal 540.
            Me.Columns.Add(dcTR_IIIRata_Add)


            dcTR_IIIRataInt_Add = New System.Data.DataColumn("TR_IIIRataInt_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIIRataInt_Add takes ordinal 541.
            Me.Columns.Add(dcTR_IIIRataInt_Add)


            dcTR_IIIRataTot_Add = New System.Data.DataColumn("TR_IIIRataTot_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IIIRataTot_Add takes ordinal 542.
            Me.Columns.Add(dcTR_IIIRataTot_Add)


            dcTR_IVRata_Add = New System.Data.DataColumn("TR_IVRata_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IVRata_Add takes ordinal 543.
            Me.Columns.Add(dcTR_IVRata_Add)


            dcTR_IVRataInt_Add = New System.Data.DataColumn("TR_IVRataInt_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IVRataInt_Add takes ordinal 544.
            Me.Columns.Add(dcTR_IVRataInt_Add)


            dcTR_IVRataTot_Add = New System.Data.DataColumn("TR_IVRataTot_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_IVRataTot_Add takes ordinal 545.
            Me.Columns.Add(dcTR_IVRataTot_Add)


            dcTR_VRata_Add = New System.Data.DataColumn("TR_VRata_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_VRata_Add takes ordinal 546.
            Me.Columns.Add(dcTR_VRata_Add)


            dcTR_VRataInt_Add = New System.Data.DataColumn("TR_VRataInt_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_VRataInt_Add takes ordinal 547.
            Me.Columns.Add(dcTR_VRataInt_Add)


            dcTR_VRataTot_Add = New System.Data.DataColumn("TR_VRataTot_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' TR_VRataTot_Add takes ordinal 548 and closes the last TR block.
            Me.Columns.Add(dcTR_VRataTot_Add)


            ' Int16. It holds at most 32767.
            dcNumModZoneFranche = New System.Data.DataColumn("NumModZoneFranche", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumModZoneFranche takes ordinal 549.
            Me.Columns.Add(dcNumModZoneFranche)


            ' Int16 like NumModZoneFranche.
            dcRipRF_QSezXVIII = New System.Data.DataColumn("RipRF_QSezXVIII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' RipRF_QSezXVIII takes ordinal 550.
            Me.Columns.Add(dcRipRF_QSezXVIII)


            ' Int16 flag-like column for the Q62 group. It is added here, away from the other Q62
            ' columns, so bridator ordinal follows the TR blocks.
            dcQ62ReddFlag = New System.Data.DataColumn("Q62ReddFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Q62ReddFlag takes ordinal 551, 275 positions after Q62ImpCre closed the main Q62
            ' block.
            Me.Columns.Add(dcQ62ReddFlag)


            ' The _P block is made of Int64 amount columns and runs to IresCre_P.
            dcReddImpr_P = New System.Data.DataColumn("ReddImpr_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ReddImpr_P takes ordinal 552. The _P block runs from 552 to 575, 24 columns.
            Me.Columns.Add(dcReddImpr_P)


            dcReddImpMar_P = New System.Data.DataColumn("ReddImpMar_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ReddImpMar_P takes ordinal 553.
            Me.Columns.Add(dcReddImpMar_P)


            dcReddPartecip_P = New System.Data.DataColumn("ReddPartecip_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ReddPartecip_P takes ordinal 554.
            Me.Columns.Add(dcReddPartecip_P)


            dcReddDiv_P = New System.Data.DataColumn("ReddDiv_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ReddDiv_P takes ordinal 555.
            Me.Columns.Add(dcReddDiv_P)


            dcReddTerr_P = New System.Data.DataColumn("ReddTerr_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ReddTerr_P takes ordinal 556.
            Me.Columns.Add(dcReddTerr_P)


            dcReddFabb_P = New System.Data.DataColumn("ReddFabb_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ReddFabb_P takes ordinal 557.
            Me.Columns.Add(dcReddFabb_P)


            dcPlusvNatFin_P = New System.Data.DataColumn("PlusvNatFin_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PlusvNatFin_P takes ordinal 558.
            Me.Columns.Add(dcPlusvNatFin_P)


            dcReddCompl_P = New System.Data.DataColumn("ReddCompl_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ReddCompl_P takes ordinal 559.
            Me.Columns.Add(dcReddCompl_P)


            dcCredImp_P = New System.Data.DataColumn("CredImp_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CredImp_P takes ordinal 560.
            Me.Columns.Add(dcCredImp_P)


            dcPerdScomp_P = New System.Data.DataColumn("PerdScomp_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' PerdScomp_P takes ordinal 561.
            Me.Columns.Add(dcPerdScomp_P)


            dcACEStartLib_P = New System.Data.DataColumn("ACEStartLib_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ACEStartLib_P takes ordinal 562.
            Me.Columns.Add(dcACEStartLib_P)


            dcReddImpon_P = New System.Data.DataColumn("ReddImpon_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ReddImpon_P takes ordinal 563. "ImpReddImpon_P" at 564 ends with the same text, so
            ' EndsWith("ReddImpon_P") matches both.
            Me.Columns.Add(dcReddImpon_P)


            dcImpReddImpon_P = New System.Data.DataColumn("ImpReddImpon_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ImpReddImpon_P takes ordinal 564.
            Me.Columns.Add(dcImpReddImpon_P)


            dcDetrazImp_P = New System.Data.DataColumn("DetrazImp_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' DetrazImp_P takes ordinal 565.
            Me.Columns.Add(dcDetrazImp_P)


            dcImpNetta_P = New System.Data.DataColumn("ImpNetta_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ImpNetta_P takes ordinal 566.
            Me.Columns.Add(dcImpNetta_P)


            dcAltCredImp_P = New System.Data.DataColumn("AltCredImp_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AltCredImp_P takes ordinal 567.
            Me.Columns.Add(dcAltCredImp_P)


            dcRitTot_P = New System.Data.DataColumn("RitTot_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' RitTot_P takes ordinal 568.
            Me.Columns.Add(dcRitTot_P)


            dcIres_P = New System.Data.DataColumn("Ires_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Ires_P takes ordinal 569. Its name holds "Ires" but not "_Ires", so a search on
            ' "_Ires" skips it, while a search on "Ires" also finds IresDeb_P and IresCre_P.
            Me.Columns.Add(dcIres_P)


            dcCredImpRU_P = New System.Data.DataColumn("CredImpRU_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' CredImpRU_P takes ordinal 570.
            Me.Columns.Add(dcCredImpRU_P)


            dcEccPrecDic_P = New System.Data.DataColumn("EccPrecDic_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' EccPrecDic_P takes ordinal 571.
            Me.Columns.Add(dcEccPrecDic_P)


            dcEccCompF24_P = New System.Data.DataColumn("EccCompF24_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' EccCompF24_P takes ordinal 572.
            Me.Columns.Add(dcEccCompF24_P)


            dcAccEcc_P = New System.Data.DataColumn("AccEcc_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' AccEcc_P takes ordinal 573.
            Me.Columns.Add(dcAccEcc_P)


            dcIresDeb_P = New System.Data.DataColumn("IresDeb_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' IresDeb_P takes ordinal 574.
            Me.Columns.Add(dcIresDeb_P)


            dcIresCre_P = New System.Data.DataColumn("IresCre_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' IresCre_P takes ordinal 575 and closes the _P block.
            Me.Columns.Add(dcIresCre_P)


            ' This _Ires column is added after the _P block, not with the other _Ires columns. Bridator
            ' ordinal lies well past the end of that set, so walking the _Ires columns as one
            ' contiguous range misses it.
            dcN6DaRH9_Ires = New System.Data.DataColumn("N6DaRH9_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6DaRH9_Ires takes ordinal 576.
            Me.Columns.Add(dcN6DaRH9_Ires)


            ' Int16, followed by S430, a one-character string of the same base name. The two take
            ' different kinds of value.
            dcS430Flag = New System.Data.DataColumn("S430Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' S430Flag takes ordinal 577.
            Me.Columns.Add(dcS430Flag)


            ' Single-character text. It is rejected if longer.
            dcS430 = New System.Data.DataColumn("S430", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS430.MaxLength = 1
            ' S430 takes ordinal 578.
            Me.Columns.Add(dcS430)


            ' Extra Q43c17 columns are added here, away from the Q43 group.
            dcQ43c17Man = New System.Data.DataColumn("Q43c17Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c17Man takes ordinal 579.
            Me.Columns.Add(dcQ43c17Man)


            dcQ43c17EccRV = New System.Data.DataColumn("Q43c17EccRV", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c17EccRV takes ordinal 580. A prefix search for "Q43c17" returns Q43c17 at 205
            ' and these two columns, but none of the columns between them.
            Me.Columns.Add(dcQ43c17EccRV)


            ' N18DaRU and N18DaRS are also added here, after the N18 group closed earlier with
            ' N18.
            dcN18DaRU = New System.Data.DataColumn("N18DaRU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N18DaRU takes ordinal 581.
            Me.Columns.Add(dcN18DaRU)


            dcN18DaRS = New System.Data.DataColumn("N18DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N18DaRS takes ordinal 582.
            Me.Columns.Add(dcN18DaRS)


            ' Int16 like NumModZoneFranche.
            dcNumModZES = New System.Data.DataColumn("NumModZES", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumModZES takes ordinal 583.
            Me.Columns.Add(dcNumModZES)


            ' Third key part, limited to 3 characters. Unlike ChiavePadre and ChiaveCustom, it
            ' carries no "PK" extended property, although the enforced key below includes it.
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc takes ordinal 584 and is the last String column added.
            Me.Columns.Add(dcSys_NumArc)


            ' The only Int32 column in the table. Bridator values are generated, not supplied.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Nulls are refused. This is satisfied automatically because AutoIncrement fills the
            ' value for each new row.
            dcSys_Identity.AllowDBNull = False
            ' Numbering runs within this table instance: in an empty table three new rows get 1, 2
            ' and 3. The counter is held in memory and is not read from any database. Int32 caps
            ' it at 2147483647.
            dcSys_Identity.AutoIncrement = True
            ' With seed 1, the first row added to an empty table gets 1 here.
            dcSys_Identity.AutoIncrementSeed = 1
            ' A step of 1 gives consecutive values, so after rows 1 and 2 the next new row gets 3.
            dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity takes ordinal 585. It is not part of the unique key, so two rows can
            ' share a key only if the constraint is off, even though their identity values differ.
            Me.Columns.Add(dcSys_Identity)


            ' Int32 with nulls refused and no DefaultValue or AutoIncrement. A row added without a
            ' value here fails with NoNullAllowedException, so callers must fill it before adding
            ' the row.
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Null is refused on the column itself, independently of the key constraint added
            ' below.
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic takes ordinal 586 and is the last column, so the constraint line below
            ' runs with all 587 columns in place.
            Me.Columns.Add(dcSys_NumDic)

            ' Added last because every column named in a constraint must already belong to this
            ' table; adding it earlier throws. Passing True makes ChiavePadre + ChiaveCustom +
            ' Sys_NumArc the table's PrimaryKey. Those three columns then refuse nulls, and
            ' Rows.Find expects three values in that order. Two rows with the same three values
            ' raise ConstraintException while constraints are enforced. For example, ("A1", "01",
            ' "001") twice is rejected, but ("A1", "01", "002") is accepted. String comparison
            ' follows the table's CaseSensitive setting. The name Uqc760_029 must be unique among
            ' this table's constraints.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_029", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub 'InitClass


    End Class


End Class
