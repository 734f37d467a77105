' Builds the column layout of the _760_029DataTable nested in ds760_Obbligatori. InitClass creates
' one DataColumn for each field, assigns it to its dc-prefixed member and appends it to Columns,
' so the order of the Add calls fixes every column's ordinal. Most columns hold Int64 whole-number
' amounts; a few hold Int16 codes or flags, Decimal values, or short strings capped by MaxLength,
' and none has an expression, so every value is stored only as written. Two required Int32 system
' columns close the list, and then a named unique constraint over ChiavePadre, ChiaveCustom and
' Sys_NumArc is added as the primary key. The constraint has to come after the Add calls because
' its columns must already belong to the table, and InitClass can run only once per table
' instance, since a second run would add column names that already exist.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_029DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        '''<summary>
        ''' Initialize the table - column settings, constraints
        '''</summary>
        Private Sub InitClass()

            'Column: FLAG
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength caps FLAG at one character. Assigning "AB" to it in a row throws an
            ' ArgumentException at the assignment, while "A" or an empty string are accepted.
            ' Without this line the default of -1 would leave the string uncapped. MaxLength only
            ' limits text columns, which is why only the String columns in this method set it.
            dcFLAG.MaxLength = 1
            ' Columns.Add appends the column at the end and gives it the next ordinal, so FLAG
            ' gets 0, DatVar 1, OraVar 2, FlagEdit 3, ChiavePadre 4 and ChiaveCustom 5. Code that
            ' reads rows by index, or fills them through ItemArray, depends on this order, so
            ' inserting or moving one Add call shifts the ordinal of every column after it by one.
            Columns.Add(dcFLAG)

            'Column: DatVar
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar is declared as text of at most six characters, not as a DateTime, so no date
            ' check happens at this level. Any string of up to six characters is stored, and
            ' sorting or filtering on the column compares the values as strings.
            dcDatVar.MaxLength = 6
            ' Like every column in this method, DatVar is built with MappingType.Element. When the
            ' DataSet is written as XML, each value becomes a child element named after the
            ' column, and a DBNull value is left out of the XML rather than written as an empty
            ' element.
            Columns.Add(dcDatVar)

            'Column: OraVar
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' OraVar takes at most four characters, and a fifth makes the assignment throw. Values
            ' are stored as given, with no padding, so "9" and "0009" remain two different values.
            dcOraVar.MaxLength = 4
            ' No DefaultValue is set here or on any other column. A row from NewRow therefore
            ' starts with DBNull in OraVar and in every nullable column until code writes a value;
            ' only Sys_Identity, which numbers itself, gets a value without help.
            Columns.Add(dcOraVar)

            'Column: FlagEdit
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' An empty string and DBNull are different states for FlagEdit. "" fits within
            ' MaxLength 1 and counts as a value, while a flag never written is DBNull, so code
            ' testing for a blank flag has to handle both.
            dcFlagEdit.MaxLength = 1
            ' row("FlagEdit") returns an Object. For an unset row that Object is DBNull.Value, and
            ' CStr on it throws an InvalidCastException, so code reading this or any other
            ' nullable column has to test for DBNull before converting.
            Columns.Add(dcFlagEdit)

            'Column: ChiavePadre
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The four-character cap also bounds ChiavePadre's part in the three-column unique key
            ' built at the end of InitClass. A value is checked against MaxLength when it is
            ' assigned, not later when the row is added, so an overlong key fails as soon as it is
            ' set.
            dcChiavePadre.MaxLength = 4
            ' ExtendedProperties is a plain property bag. ADO.NET keeps the "PK" entry with the
            ' column but enforces nothing because of it; uniqueness comes only from the
            ' UniqueConstraint added after the last column. Adding the same key twice to one
            ' column's bag would throw, which cannot happen here because each column object is
            ' new.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre takes ordinal 4. A DataColumn can belong to one table only, so creating
            ' the column with New just before this Add is required: adding a column object that is
            ' already in another table would throw an ArgumentException.
            Columns.Add(dcChiavePadre)

            'Column: ChiaveCustom
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom is capped at three characters and is the second column of the unique
            ' key. Rows with the same ChiavePadre can differ by this column or by Sys_NumArc.
            dcChiaveCustom.MaxLength = 3
            ' Same "PK" marker as on ChiavePadre. Sys_NumArc sits in the same unique constraint
            ' but gets no such entry, so code that finds key columns by reading this property sees
            ' two columns, while the constraint itself covers three.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom takes ordinal 5, the last of the leading string columns; from Calc_N
            ' on, the table switches to numeric columns.
            Columns.Add(dcChiaveCustom)

            'Column: Calc_N
            dcCalc_N = New DataColumn("Calc_N", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Calc_N is an Int16. Assigning 40000 to it throws an ArgumentException, because the
            ' value is converted to Int16 on assignment and does not fit; it is not wrapped or
            ' clipped.
            Columns.Add(dcCalc_N)

            'Column: TipoIns
            dcTipoIns = New DataColumn("TipoIns", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' A caller holding TipoIns as an Integer or Long can assign it directly. The column
            ' converts the value to Int16 when it is stored and reads it back boxed as Short.
            Columns.Add(dcTipoIns)

            'Column: N1DaRF66
            dcN1DaRF66 = New DataColumn("N1DaRF66", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRF66, at ordinal 8, is the first Int64 amount column. Int64 holds whole numbers
            ' only, up to about 9.22 quintillion in either direction, so these amounts carry no
            ' fraction; the few columns that need one are declared Decimal further down.
            Columns.Add(dcN1DaRF66)

            'Column: N1DaRF
            dcN1DaRF = New DataColumn("N1DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRF takes ordinal 9. Its name is a prefix of N1DaRF66 and N1DaRF73, so a lookup
            ' by name must use the full name: a prefix or StartsWith search for "N1DaRF" matches
            ' three columns.
            Columns.Add(dcN1DaRF)

            'Column: N1DaRF73
            dcN1DaRF73 = New DataColumn("N1DaRF73", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRF73 takes ordinal 10. Unlike N1DaRF66 and N1DaRF, it has no counterpart in the
            ' N2 group, which holds only N2DaRF66, N2DaRF and N2DaRJ besides N2.
            Columns.Add(dcN1DaRF73)

            'Column: N1DaRJ
            dcN1DaRJ = New DataColumn("N1DaRJ", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRJ takes ordinal 11. Like every Int64 column here it allows DBNull, so an unset
            ' value and an explicit 0 are different states, and a sum over the N1 columns has to
            ' decide how to treat the unset ones.
            Columns.Add(dcN1DaRJ)

            'Column: N1DaRS
            dcN1DaRS = New DataColumn("N1DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRS takes ordinal 12. It has no _Ires counterpart in the block further down,
            ' which goes from N1DaRJ_Ires straight to N1DaRH7c2_Ires.
            Columns.Add(dcN1DaRS)

            'Column: N1DaRH7c2
            dcN1DaRH7c2 = New DataColumn("N1DaRH7c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRH7c2 takes ordinal 13 and is added before N1DaRH7c1; the _Ires block keeps the
            ' same c2-before-c1 order, so index-based code must not assume c1 comes first.
            Columns.Add(dcN1DaRH7c2)

            'Column: N1DaRH7c1
            dcN1DaRH7c1 = New DataColumn("N1DaRH7c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1DaRH7c1)

            'Column: N1DaRH8
            dcN1DaRH8 = New DataColumn("N1DaRH8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRH8 takes ordinal 15. Its counterpart further down is named N1DaRH8c1_Ires, not
            ' N1DaRH8_Ires, so pairing columns by adding "_Ires" to a name fails for this one.
            Columns.Add(dcN1DaRH8)

            'Column: N1DaRS184c6
            dcN1DaRS184c6 = New DataColumn("N1DaRS184c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRS184c6 takes ordinal 16 and, like N1DaRS, has no _Ires counterpart.
            Columns.Add(dcN1DaRS184c6)

            'Column: N1DivSuccMan
            dcN1DivSuccMan = New DataColumn("N1DivSuccMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DivSuccMan and N1DivSucc, at ordinals 17 and 18, are two independent stored
            ' columns. Nothing in the table links them, so writing one leaves the other unchanged.
            Columns.Add(dcN1DivSuccMan)

            'Column: N1DivSucc
            dcN1DivSucc = New DataColumn("N1DivSucc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1DivSucc)

            'Column: N1Legge112Man
            dcN1Legge112Man = New DataColumn("N1Legge112Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1Legge112Man and N1Legge112 take ordinals 19 and 20, in the same Man-first order as
            ' the DivSucc pair.
            Columns.Add(dcN1Legge112Man)

            'Column: N1Legge112
            dcN1Legge112 = New DataColumn("N1Legge112", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1Legge112)

            'Column: N1Lib
            dcN1Lib = New DataColumn("N1Lib", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1Lib, at ordinal 21, is the last of the fourteen N1-prefixed columns that run from
            ' N1DaRF66 at ordinal 8, which puts N1 itself at ordinal 22.
            Columns.Add(dcN1Lib)

            'Column: N1
            dcN1 = New DataColumn("N1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1 is a plain stored column, since bridator expression argument is Nothing, not a formula
            ' over the N1Da... columns. It changes only when code writes it, so changing an input
            ' column does not update it.
            Columns.Add(dcN1)

            'Column: N2DaRF66
            dcN2DaRF66 = New DataColumn("N2DaRF66", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The N2 group repeats only the first two DaRF names of the N1 group and N2DaRJ, at
            ' ordinals 23 to 25, with N2 at 26. It has no N2DaRF73 or N2DaRS, so code walking the
            ' N1 and N2 groups side by side cannot pair them one to one.
            Columns.Add(dcN2DaRF66)

            'Column: N2DaRF
            dcN2DaRF = New DataColumn("N2DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN2DaRF)

            'Column: N2DaRJ
            dcN2DaRJ = New DataColumn("N2DaRJ", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN2DaRJ)

            'Column: N2
            dcN2 = New DataColumn("N2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N2, at ordinal 26, is stored like N1 and changes only when code writes it; a new
            ' value in N2DaRF66, N2DaRF or N2DaRJ does not update it.
            Columns.Add(dcN2)

            'Column: N3DiCuiTrasp
            dcN3DiCuiTrasp = New DataColumn("N3DiCuiTrasp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The N3 group has ten differently named columns, from N3DiCuiTrasp to N3ImpEst,
            ' followed by N3. Four of them use an underscore after N3 and six do not, so a name
            ' test must not rely on a fixed separator.
            Columns.Add(dcN3DiCuiTrasp)

            'Column: N3_H18c1
            dcN3_H18c1 = New DataColumn("N3_H18c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN3_H18c1)

            'Column: N3_L4c3
            dcN3_L4c3 = New DataColumn("N3_L4c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN3_L4c3)

            'Column: N3FondiCom
            dcN3FondiCom = New DataColumn("N3FondiCom", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN3FondiCom)

            'Column: N3_F68c8
            dcN3_F68c8 = New DataColumn("N3_F68c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN3_F68c8)

            'Column: N3_H23
            dcN3_H23 = New DataColumn("N3_H23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN3_H23)

            'Column: N3_L4c9
            dcN3_L4c9 = New DataColumn("N3_L4c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN3_L4c9)

            'Column: N3_AltreImp
            dcN3_AltreImp = New DataColumn("N3_AltreImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN3_AltreImp)

            'Column: N3Limit
            dcN3Limit = New DataColumn("N3Limit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N3Limit and N3ImpEst are the only N3 columns besides N3 that have _Ires
            ' counterparts.
            Columns.Add(dcN3Limit)

            'Column: N3ImpEst
            dcN3ImpEst = New DataColumn("N3ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN3ImpEst)

            'Column: N3
            dcN3 = New DataColumn("N3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N3 comes after all ten N3 companion columns, the same total-last layout as N1 and
            ' N2.
            Columns.Add(dcN3)

            'Column: N4DaRF60
            dcN4DaRF60 = New DataColumn("N4DaRF60", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N4DaRF60 opens the N4 group. The numbers inside the names, like 60 and 72, are only
            ' part of the names; nothing in the table reads them.
            Columns.Add(dcN4DaRF60)

            'Column: N4DaRF72
            dcN4DaRF72 = New DataColumn("N4DaRF72", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN4DaRF72)

            'Column: N4DiCui
            dcN4DiCui = New DataColumn("N4DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' In this group N4DiCui is added before N4Con, while the _Ires block adds N4Con_Ires
            ' before N4DiCui_Ires. Relative positions therefore differ between the two blocks.
            Columns.Add(dcN4DiCui)

            'Column: N4Con
            dcN4Con = New DataColumn("N4Con", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' N4Con is an Int16 among Int64 neighbours, so its value comes back boxed as Short.
            ' CLng(row("N4Con")) works, but DirectCast(row("N4Con"), Long) throws an
            ' InvalidCastException because a boxed Short cannot be unboxed as Long; a loop that
            ' treats every N4 column as Long must convert rather than cast.
            Columns.Add(dcN4Con)

            'Column: N4PerdPiena
            dcN4PerdPiena = New DataColumn("N4PerdPiena", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN4PerdPiena)

            'Column: N4Ricevuta
            dcN4Ricevuta = New DataColumn("N4Ricevuta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN4Ricevuta)

            'Column: N4
            dcN4 = New DataColumn("N4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N4 follows its six companion columns, N4DaRF60 through N4Ricevuta.
            Columns.Add(dcN4)

            'Column: N5_daRA52c10
            dcN5_daRA52c10 = New DataColumn("N5_daRA52c10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5_daRA52c10 and N5_daRA share a prefix, so a StartsWith lookup for "N5_daRA"
            ' matches both. These N5 names use a lower-case "da" after an underscore, unlike the
            ' "Da" used in the N1 to N4 groups; column names have to be written exactly as
            ' declared here.
            Columns.Add(dcN5_daRA52c10)

            'Column: N5_daRA
            dcN5_daRA = New DataColumn("N5_daRA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN5_daRA)

            'Column: N5_daRB
            dcN5_daRB = New DataColumn("N5_daRB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN5_daRB)

            'Column: N5_daRT
            dcN5_daRT = New DataColumn("N5_daRT", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5_daRT and N5_daRL have no _Ires counterparts, while the _Ires block adds
            ' N5_daRH_Ires, which has no plain N5_daRH column here.
            Columns.Add(dcN5_daRT)

            'Column: N5_daRL
            dcN5_daRL = New DataColumn("N5_daRL", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN5_daRL)

            'Column: N5PerdNoComp
            dcN5PerdNoComp = New DataColumn("N5PerdNoComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN5PerdNoComp)

            'Column: N5PerdEsenti
            dcN5PerdEsenti = New DataColumn("N5PerdEsenti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN5PerdEsenti)

            'Column: N5
            dcN5 = New DataColumn("N5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5 is not the last of its group. N5ReddNetto, N5_RH, N5AltriRedd and N5RimbOneri are
            ' added after it, so code that assumes the bare group name closes each group is wrong
            ' for N5.
            Columns.Add(dcN5)

            'Column: N5ReddNetto
            dcN5ReddNetto = New DataColumn("N5ReddNetto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN5ReddNetto)

            'Column: N5_RH
            dcN5_RH = New DataColumn("N5_RH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5_RH is a different column from N5_daRH_Ires further down. Each has its own _Ires
            ' or plain twin only where a column of that exact stem exists, here N5_RH_Ires.
            Columns.Add(dcN5_RH)

            'Column: N5AltriRedd
            dcN5AltriRedd = New DataColumn("N5AltriRedd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN5AltriRedd)

            'Column: N5RimbOneri
            dcN5RimbOneri = New DataColumn("N5RimbOneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN5RimbOneri)

            'Column: N6DaRH14
            dcN6DaRH14 = New DataColumn("N6DaRH14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6 has the largest set of DaR-prefixed companions among the N groups. N6DaRH14 comes
            ' before N6DaRH9 here, while N6DaRH9_Ires is added much later, after the _P block.
            Columns.Add(dcN6DaRH14)

            'Column: N6DaRH9
            dcN6DaRH9 = New DataColumn("N6DaRH9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6DaRH9)

            'Column: N6DaRF58
            dcN6DaRF58 = New DataColumn("N6DaRF58", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6DaRF58)

            'Column: N6DaRF63
            dcN6DaRF63 = New DataColumn("N6DaRF63", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6DaRF63)

            'Column: N6DaRS
            dcN6DaRS = New DataColumn("N6DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6DaRS)

            'Column: N6DaRS113c16_RS
            dcN6DaRS113c16_RS = New DataColumn("N6DaRS113c16_RS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6DaRS113c16_RS and N6DaRS113c16_RF differ only in their last two letters. Both
            ' exist, and each needs its own read and write.
            Columns.Add(dcN6DaRS113c16_RS)

            'Column: N6DaRS113c16_RF
            dcN6DaRS113c16_RF = New DataColumn("N6DaRS113c16_RF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6DaRS113c16_RF)

            'Column: N6DaRS174
            dcN6DaRS174 = New DataColumn("N6DaRS174", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6DaRS174)

            'Column: N6DiCui
            dcN6DiCui = New DataColumn("N6DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6DiCui, like N6DaRS, N6DaRS113c16_RS, N6DaRS113c16_RF and N6DaRS174, has no _Ires
            ' counterpart.
            Columns.Add(dcN6DiCui)

            'Column: N6Redd
            dcN6Redd = New DataColumn("N6Redd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6Redd)

            'Column: N6ACE
            dcN6ACE = New DataColumn("N6ACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6ACE)

            'Column: N6
            dcN6 = New DataColumn("N6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6 sits in the middle of its group: N6DaImposte through N6TerzoSettore come after
            ' it. Code that treats the first column after a group total as the start of the next
            ' group would take N6DaImposte for an N7 column.
            Columns.Add(dcN6)

            'Column: N6DaImposte
            dcN6DaImposte = New DataColumn("N6DaImposte", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6DaImposte)

            'Column: N6StartUp
            dcN6StartUp = New DataColumn("N6StartUp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6StartUp, N6Liberalita and N6ReddCompl are stored independently; nothing here
            ' derives N6ReddCompl from the others.
            Columns.Add(dcN6StartUp)

            'Column: N6Liberalita
            dcN6Liberalita = New DataColumn("N6Liberalita", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6Liberalita)

            'Column: N6ReddCompl
            dcN6ReddCompl = New DataColumn("N6ReddCompl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6ReddCompl)

            'Column: N6CredImp
            dcN6CredImp = New DataColumn("N6CredImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6CredImp)

            'Column: N6OneriDed
            dcN6OneriDed = New DataColumn("N6OneriDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6OneriDed)

            'Column: N6TerzoSettore
            dcN6TerzoSettore = New DataColumn("N6TerzoSettore", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6TerzoSettore)

            'Column: N7DiCui
            dcN7DiCui = New DataColumn("N7DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN7DiCui)

            'Column: N7Ali
            dcN7Ali = New DataColumn("N7Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' N7Ali is a Decimal, the first non-integer numeric column, so a value such as 24.5 is
            ' kept exactly. The N7 amounts around it are Int64.
            Columns.Add(dcN7Ali)

            'Column: N7Tass
            dcN7Tass = New DataColumn("N7Tass", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' N7Tass is an Int16 between two Int64 columns, the same boxing point as for N4Con:
            ' read it with CShort or CLng, not DirectCast to Long.
            Columns.Add(dcN7Tass)

            'Column: N7
            dcN7 = New DataColumn("N7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N7 closes its group after N7DiCui, N7Ali and N7Tass. The _Ires block orders the same
            ' stems differently, adding N7Tass_Ires first.
            Columns.Add(dcN7)

            'Column: N8ADiCui
            dcN8ADiCui = New DataColumn("N8ADiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N8ADiCui and N8A form the only N8 columns; there is no plain N8.
            Columns.Add(dcN8ADiCui)

            'Column: N8A
            dcN8A = New DataColumn("N8A", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN8A)

            'Column: N9
            dcN9 = New DataColumn("N9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N9 is added before its two companions N9DaRS174c2 and N9DaRS174c5, the reverse of
            ' the companions-then-total order used by N1 to N4.
            Columns.Add(dcN9)

            'Column: N9DaRS174c2
            dcN9DaRS174c2 = New DataColumn("N9DaRS174c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN9DaRS174c2)

            'Column: N9DaRS174c5
            dcN9DaRS174c5 = New DataColumn("N9DaRS174c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN9DaRS174c5)

            'Column: N10DaRS520
            dcN10DaRS520 = New DataColumn("N10DaRS520", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The N10 group has fifteen companion columns, from N10DaRS520 to N10OspGalliera, then
            ' N10. Only the last five companions and N10 have _Ires counterparts.
            Columns.Add(dcN10DaRS520)

            'Column: N10DaRS523
            dcN10DaRS523 = New DataColumn("N10DaRS523", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10DaRS523)

            'Column: N10DaRS152c1
            dcN10DaRS152c1 = New DataColumn("N10DaRS152c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10DaRS152c1)

            'Column: N10DaRS171
            dcN10DaRS171 = New DataColumn("N10DaRS171", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10DaRS171)

            'Column: N10DaRS184
            dcN10DaRS184 = New DataColumn("N10DaRS184", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10DaRS184)

            'Column: N10DaRS172c34
            dcN10DaRS172c34 = New DataColumn("N10DaRS172c34", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10DaRS172c34)

            'Column: N10DaRS156
            dcN10DaRS156 = New DataColumn("N10DaRS156", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10DaRS156)

            'Column: N10DaRS422
            dcN10DaRS422 = New DataColumn("N10DaRS422", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10DaRS422)

            'Column: N10Trasp
            dcN10Trasp = New DataColumn("N10Trasp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10Trasp)

            'Column: N10Detr
            dcN10Detr = New DataColumn("N10Detr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10Detr)

            'Column: N10Startup
            dcN10Startup = New DataColumn("N10Startup", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10Startup)

            'Column: N10ErogLib
            dcN10ErogLib = New DataColumn("N10ErogLib", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10ErogLib)

            'Column: N10DetrArt151
            dcN10DetrArt151 = New DataColumn("N10DetrArt151", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10DetrArt151)

            'Column: N10VeicElettr
            dcN10VeicElettr = New DataColumn("N10VeicElettr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10VeicElettr)

            'Column: N10OspGalliera
            dcN10OspGalliera = New DataColumn("N10OspGalliera", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10OspGalliera)

            'Column: N10
            dcN10 = New DataColumn("N10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N10 is stored independently of the fifteen columns before it, so a change to any of
            ' them leaves N10 unchanged until code writes it.
            Columns.Add(dcN10)

            'Column: N11RimbOneri
            dcN11RimbOneri = New DataColumn("N11RimbOneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN11RimbOneri)

            'Column: N11
            dcN11 = New DataColumn("N11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N11 has one companion here, N11RimbOneri, while the _Ires block adds N11DaTR_Ires as
            ' well, which has no plain twin.
            Columns.Add(dcN11)

            'Column: N12
            dcN12 = New DataColumn("N12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N12 has no companion columns in this group.
            Columns.Add(dcN12)

            'Column: N13_DaRH19
            dcN13_DaRH19 = New DataColumn("N13_DaRH19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N13_DaRH19 and N13_DaRL4 use an underscore, while N13DiCuiCFC, N13DaRF and
            ' N13DiCuiCE do not, so name matching must use the exact spellings.
            Columns.Add(dcN13_DaRH19)

            'Column: N13_DaRL4
            dcN13_DaRL4 = New DataColumn("N13_DaRL4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN13_DaRL4)

            'Column: N13DiCuiCFC
            dcN13DiCuiCFC = New DataColumn("N13DiCuiCFC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN13DiCuiCFC)

            'Column: N13DaRF
            dcN13DaRF = New DataColumn("N13DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN13DaRF)

            'Column: N13DiCuiCE
            dcN13DiCuiCE = New DataColumn("N13DiCuiCE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN13DiCuiCE)

            'Column: N13
            dcN13 = New DataColumn("N13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N13 follows its five companions. Its _Ires block replaces them with N13_IresDaCE26
            ' and N13_IresAltri, two names without plain twins.
            Columns.Add(dcN13)

            'Column: N14_DaRH18
            dcN14_DaRH18 = New DataColumn("N14_DaRH18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The N14 group has fifteen companion columns, the most of any N group except N22. The
            ' three underscored ones come first.
            Columns.Add(dcN14_DaRH18)

            'Column: N14_DaRL4
            dcN14_DaRL4 = New DataColumn("N14_DaRL4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14_DaRL4)

            'Column: N14_DaRS253
            dcN14_DaRS253 = New DataColumn("N14_DaRS253", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14_DaRS253)

            'Column: N14Abruzzo
            dcN14Abruzzo = New DataColumn("N14Abruzzo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14Abruzzo)

            'Column: N14Trasp
            dcN14Trasp = New DataColumn("N14Trasp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14Trasp)

            'Column: N14AltriCre
            dcN14AltriCre = New DataColumn("N14AltriCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14AltriCre here is not paired in the _Ires block; only N14AltriCred gets an _Ires
            ' twin.
            Columns.Add(dcN14AltriCre)

            'Column: N14DiCuiAbr
            dcN14DiCuiAbr = New DataColumn("N14DiCuiAbr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14DiCuiAbr)

            'Column: N14ArtBonus
            dcN14ArtBonus = New DataColumn("N14ArtBonus", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14ArtBonus)

            'Column: N14SchoolBonus
            dcN14SchoolBonus = New DataColumn("N14SchoolBonus", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14SchoolBonus)

            'Column: N14SportBonus
            dcN14SportBonus = New DataColumn("N14SportBonus", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14SportBonus)

            'Column: N14BonificaAmb
            dcN14BonificaAmb = New DataColumn("N14BonificaAmb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14BonificaAmb)

            'Column: N14AlloggiSoc
            dcN14AlloggiSoc = New DataColumn("N14AlloggiSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14AlloggiSoc)

            'Column: N14AltriCred
            dcN14AltriCred = New DataColumn("N14AltriCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14AltriCred is distinct from N14AltriCre above. Both exist, so each needs bridator own
            ' read and write.
            Columns.Add(dcN14AltriCred)

            'Column: N14Fondazioni
            dcN14Fondazioni = New DataColumn("N14Fondazioni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14Fondazioni)

            'Column: N14SocialBonus
            dcN14SocialBonus = New DataColumn("N14SocialBonus", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14SocialBonus)

            'Column: N14
            dcN14 = New DataColumn("N14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14 closes its group. In the _Ires block, N14AltriCred_Ires moves from before
            ' Fondazioni to after SocialBonus, so ordinals inside the two blocks do not line up.
            Columns.Add(dcN14)

            'Column: N15DaRH
            dcN15DaRH = New DataColumn("N15DaRH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The N15 group has seven companions; only N15RitNonUt has an _Ires twin.
            Columns.Add(dcN15DaRH)

            'Column: N15DaRL
            dcN15DaRL = New DataColumn("N15DaRL", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN15DaRL)

            'Column: N15DaRF
            dcN15DaRF = New DataColumn("N15DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN15DaRF)

            'Column: N15Trasp
            dcN15Trasp = New DataColumn("N15Trasp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN15Trasp)

            'Column: N15AltriAcc
            dcN15AltriAcc = New DataColumn("N15AltriAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN15AltriAcc)

            'Column: N15DaRS
            dcN15DaRS = New DataColumn("N15DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN15DaRS)

            'Column: N15RitNonUt
            dcN15RitNonUt = New DataColumn("N15RitNonUt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN15RitNonUt)

            'Column: N15
            dcN15 = New DataColumn("N15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN15)

            'Column: N16
            dcN16 = New DataColumn("N16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N16 and N17 are single columns with no companions, each with one _Ires twin.
            Columns.Add(dcN16)

            'Column: N17
            dcN17 = New DataColumn("N17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN17)

            'Column: N18Comp
            dcN18Comp = New DataColumn("N18Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN18Comp)

            'Column: N18Trust
            dcN18Trust = New DataColumn("N18Trust", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN18Trust)

            'Column: N18
            dcN18 = New DataColumn("N18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N18 comes after N18Comp and N18Trust here, but two more N18 columns, N18DaRU and
            ' N18DaRS, are added near the end of InitClass, far from this group in ordinal order.
            Columns.Add(dcN18)

            'Column: N19_DaRH21
            dcN19_DaRH21 = New DataColumn("N19_DaRH21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN19_DaRH21)

            'Column: N19_DaRL4
            dcN19_DaRL4 = New DataColumn("N19_DaRL4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN19_DaRL4)

            'Column: N19Ecced
            dcN19Ecced = New DataColumn("N19Ecced", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN19Ecced)

            'Column: N19DaCNM
            dcN19DaCNM = New DataColumn("N19DaCNM", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN19DaCNM)

            'Column: N19DaRV
            dcN19DaRV = New DataColumn("N19DaRV", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN19DaRV)

            'Column: N19DiCui
            dcN19DiCui = New DataColumn("N19DiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN19DiCui)

            'Column: N19
            dcN19 = New DataColumn("N19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N19 closes a group of six companions and has no _Ires twin; from N18 on, the N
            ' groups have no _Ires columns.
            Columns.Add(dcN19)

            'Column: N20
            dcN20 = New DataColumn("N20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN20)

            'Column: N21
            dcN21 = New DataColumn("N21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N20 and N21 are single columns with no companions.
            Columns.Add(dcN21)

            'Column: N22_DaRH22
            dcN22_DaRH22 = New DataColumn("N22_DaRH22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22_DaRH22)

            'Column: N22_DaRL4
            dcN22_DaRL4 = New DataColumn("N22_DaRL4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22_DaRL4)

            'Column: N22DaRK17
            dcN22DaRK17 = New DataColumn("N22DaRK17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22DaRK17)

            'Column: N22DaRKSezV
            dcN22DaRKSezV = New DataColumn("N22DaRKSezV", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22DaRKSezV)

            'Column: N22DaRKSezII
            dcN22DaRKSezII = New DataColumn("N22DaRKSezII", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22DaRKSezII)

            'Column: N22IAccDov
            dcN22IAccDov = New DataColumn("N22IAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' N22IAccDov opens a run of four Decimal columns: IAccDov, IAccVer, IIAccDov and
            ' IIAccVer. The same four-name Decimal pattern recurs in the Q43 and Q62 groups, so
            ' each of those groups mixes fractional and whole-number columns.
            Columns.Add(dcN22IAccDov)

            'Column: N22IAccVer
            dcN22IAccVer = New DataColumn("N22IAccVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22IAccVer)

            'Column: N22IIAccDov
            dcN22IIAccDov = New DataColumn("N22IIAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22IIAccDov)

            'Column: N22IIAccVer
            dcN22IIAccVer = New DataColumn("N22IIAccVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22IIAccVer)

            'Column: N22DaRS184
            dcN22DaRS184 = New DataColumn("N22DaRS184", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22DaRS184)

            'Column: N22DaRS
            dcN22DaRS = New DataColumn("N22DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22DaRS)

            'Column: N22DaRF
            dcN22DaRF = New DataColumn("N22DaRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22DaRF)

            'Column: N22Ecc
            dcN22Ecc = New DataColumn("N22Ecc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22Ecc)

            'Column: N22AccVer
            dcN22AccVer = New DataColumn("N22AccVer", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22AccVer)

            'Column: N22AccCed
            dcN22AccCed = New DataColumn("N22AccCed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22AccCed)

            'Column: N22DaEC
            dcN22DaEC = New DataColumn("N22DaEC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22DaEC)

            'Column: N22DaRS462
            dcN22DaRS462 = New DataColumn("N22DaRS462", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22DaRS462)

            'Column: N22DaRF68c9
            dcN22DaRF68c9 = New DataColumn("N22DaRF68c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22DaRF68c9)

            'Column: N22DaRL4c10
            dcN22DaRL4c10 = New DataColumn("N22DaRL4c10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22DaRL4c10)

            'Column: N22Recupero
            dcN22Recupero = New DataColumn("N22Recupero", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22Recupero)

            'Column: N22CreRis
            dcN22CreRis = New DataColumn("N22CreRis", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN22CreRis)

            'Column: N22
            dcN22 = New DataColumn("N22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N22 closes the largest N group, twenty-one companions: four Decimal and seventeen
            ' Int64.
            Columns.Add(dcN22)

            'Column: N23DaRK
            dcN23DaRK = New DataColumn("N23DaRK", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN23DaRK)

            'Column: N23DaTR
            dcN23DaTR = New DataColumn("N23DaTR", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN23DaTR)

            'Column: N23ImpRat
            dcN23ImpRat = New DataColumn("N23ImpRat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN23ImpRat)

            'Column: N23Flag
            dcN23Flag = New DataColumn("N23Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' N23Flag is an Int16 among Int64 columns, the same boxing point as for N4Con.
            Columns.Add(dcN23Flag)

            'Column: N23Ecc
            dcN23Ecc = New DataColumn("N23Ecc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN23Ecc)

            'Column: N23
            dcN23 = New DataColumn("N23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N23 comes after five companions. N24 and N25 follow as single columns.
            Columns.Add(dcN23)

            'Column: N24
            dcN24 = New DataColumn("N24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN24)

            'Column: N25
            dcN25 = New DataColumn("N25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN25)

            'Column: ImpSosQI
            dcImpSosQI = New DataColumn("ImpSosQI", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' ImpSosQI, CreIrpegQ7 and EccIrpegQ7 stand between the N groups and the Q groups,
            ' each on its own with no companions.
            Columns.Add(dcImpSosQI)

            'Column: CreIrpegQ7
            dcCreIrpegQ7 = New DataColumn("CreIrpegQ7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCreIrpegQ7)

            'Column: EccIrpegQ7
            dcEccIrpegQ7 = New DataColumn("EccIrpegQ7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccIrpegQ7)

            'Column: Q43Reddito
            dcQ43Reddito = New DataColumn("Q43Reddito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The Q43 group starts here. Its numbered columns c1 to c22 are interleaved with named
            ' ones, so Q43c13 is not thirteen positions after Q43c1 and index arithmetic on the
            ' numbers gives the wrong column.
            Columns.Add(dcQ43Reddito)

            'Column: Q43Perdita
            dcQ43Perdita = New DataColumn("Q43Perdita", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43Perdita)

            'Column: Q43CredImp
            dcQ43CredImp = New DataColumn("Q43CredImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43CredImp)

            'Column: Q43Flagc1
            dcQ43Flagc1 = New DataColumn("Q43Flagc1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Q43Flagc1 is an Int16 placed just before Q43c1; reading it as Long needs a
            ' conversion, not a DirectCast.
            Columns.Add(dcQ43Flagc1)

            'Column: Q43c1
            dcQ43c1 = New DataColumn("Q43c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c1)

            'Column: Q43c2
            dcQ43c2 = New DataColumn("Q43c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c2)

            'Column: Q43c3
            dcQ43c3 = New DataColumn("Q43c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c3)

            'Column: Q43Rip
            dcQ43Rip = New DataColumn("Q43Rip", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Q43Rip is another Int16, between Q43c3 and Q43c4.
            Columns.Add(dcQ43Rip)

            'Column: Q43c4
            dcQ43c4 = New DataColumn("Q43c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c4)

            'Column: Q43c5
            dcQ43c5 = New DataColumn("Q43c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c5)

            'Column: Q43c6
            dcQ43c6 = New DataColumn("Q43c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c6)

            'Column: Q43c7
            dcQ43c7 = New DataColumn("Q43c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c7)

            'Column: Q43c8
            dcQ43c8 = New DataColumn("Q43c8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c8)

            'Column: Q43c9
            dcQ43c9 = New DataColumn("Q43c9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c9)

            'Column: Q43c10
            dcQ43c10 = New DataColumn("Q43c10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c10)

            'Column: Q43c11
            dcQ43c11 = New DataColumn("Q43c11", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c11)

            'Column: Q43c12
            dcQ43c12 = New DataColumn("Q43c12", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c12)

            'Column: Q43AltreDetr
            dcQ43AltreDetr = New DataColumn("Q43AltreDetr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43AltreDetr sits between Q43c12 and Q43c13, one of the named columns that break the
            ' numbered sequence.
            Columns.Add(dcQ43AltreDetr)

            'Column: Q43c13
            dcQ43c13 = New DataColumn("Q43c13", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c13)

            'Column: Q43c14
            dcQ43c14 = New DataColumn("Q43c14", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c14)

            'Column: Q43AlloggiSoc
            dcQ43AlloggiSoc = New DataColumn("Q43AlloggiSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43AlloggiSoc and Q43AltriCre sit between Q43c14 and Q43c15.
            Columns.Add(dcQ43AlloggiSoc)

            'Column: Q43AltriCre
            dcQ43AltriCre = New DataColumn("Q43AltriCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43AltriCre)

            'Column: Q43c15
            dcQ43c15 = New DataColumn("Q43c15", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c15)

            'Column: Q43c16
            dcQ43c16 = New DataColumn("Q43c16", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c16)

            'Column: Q43c17
            dcQ43c17 = New DataColumn("Q43c17", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c17)

            'Column: Q43c18
            dcQ43c18 = New DataColumn("Q43c18", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c16 to Q43c18 have no _Ires twins; the _Ires block stops at Q43c15_Ires and then
            ' adds Q43ImpAcc_Ires, which has no plain twin.
            Columns.Add(dcQ43c18)

            'Column: Q43IAccDov
            dcQ43IAccDov = New DataColumn("Q43IAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' The four Decimal acc columns of Q43 sit between Q43c18 and Q43c19.
            Columns.Add(dcQ43IAccDov)

            'Column: Q43IAccVer
            dcQ43IAccVer = New DataColumn("Q43IAccVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43IAccVer)

            'Column: Q43IIAccDov
            dcQ43IIAccDov = New DataColumn("Q43IIAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43IIAccDov)

            'Column: Q43IIAccVer
            dcQ43IIAccVer = New DataColumn("Q43IIAccVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43IIAccVer)

            'Column: Q43c19
            dcQ43c19 = New DataColumn("Q43c19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c19)

            'Column: Q43c20
            dcQ43c20 = New DataColumn("Q43c20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c20)

            'Column: Q43c21
            dcQ43c21 = New DataColumn("Q43c21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c21)

            'Column: Q43c22
            dcQ43c22 = New DataColumn("Q43c22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c22 is the last numbered Q43 column, but two more Q43 columns, Q43c17Man and
            ' Q43c17EccRV, are added near the end of InitClass. Their ordinals are far from
            ' Q43c17's.
            Columns.Add(dcQ43c22)

            'Column: ScaricaRQ
            dcScaricaRQ = New DataColumn("ScaricaRQ", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' ScaricaRQ is Int16, so bridator range is -32,768 to 32,767.
            Columns.Add(dcScaricaRQ)

            'Column: Q44c1
            dcQ44c1 = New DataColumn("Q44c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q44 has six numbered columns, c1 to c6, and Q45 has seven, c1 to c7, all Int64 and
            ' with no named companions, so index arithmetic within each run does match the
            ' numbers.
            Columns.Add(dcQ44c1)

            'Column: Q44c2
            dcQ44c2 = New DataColumn("Q44c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ44c2)

            'Column: Q44c3
            dcQ44c3 = New DataColumn("Q44c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ44c3)

            'Column: Q44c4
            dcQ44c4 = New DataColumn("Q44c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ44c4)

            'Column: Q44c5
            dcQ44c5 = New DataColumn("Q44c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ44c5)

            'Column: Q44c6
            dcQ44c6 = New DataColumn("Q44c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ44c6)

            'Column: Q45c1
            dcQ45c1 = New DataColumn("Q45c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ45c1)

            'Column: Q45c2
            dcQ45c2 = New DataColumn("Q45c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ45c2)

            'Column: Q45c3
            dcQ45c3 = New DataColumn("Q45c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ45c3)

            'Column: Q45c4
            dcQ45c4 = New DataColumn("Q45c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ45c4)

            'Column: Q45c5
            dcQ45c5 = New DataColumn("Q45c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ45c5)

            'Column: Q45c6
            dcQ45c6 = New DataColumn("Q45c6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ45c6)

            'Column: Q45c7
            dcQ45c7 = New DataColumn("Q45c7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ45c7)

            'Column: Q46Periodo
            dcQ46Periodo = New DataColumn("Q46Periodo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q46Periodo comes first in bridator group and Q46PerPrec last. Index-based code must
            ' follow this order, not the numbering in the names.
            Columns.Add(dcQ46Periodo)

            'Column: Q46PerPrec4
            dcQ46PerPrec4 = New DataColumn("Q46PerPrec4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' After Q46Periodo come four previous-period columns, counting down from Q46PerPrec4
            ' to Q46PerPrec, which has no digit.
            Columns.Add(dcQ46PerPrec4)

            'Column: Q46PerPrec3
            dcQ46PerPrec3 = New DataColumn("Q46PerPrec3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ46PerPrec3)

            'Column: Q46PerPrec2
            dcQ46PerPrec2 = New DataColumn("Q46PerPrec2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ46PerPrec2)

            'Column: Q46PerPrec
            dcQ46PerPrec = New DataColumn("Q46PerPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ46PerPrec)

            'Column: Q47IntPass
            dcQ47IntPass = New DataColumn("Q47IntPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q47 has six columns. Q66 further down uses the same six suffixes in the same order,
            ' so the two groups can be walked in step by suffix.
            Columns.Add(dcQ47IntPass)

            'Column: Q47IntAtt
            dcQ47IntAtt = New DataColumn("Q47IntAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ47IntAtt)

            'Column: Q47AROLResiduo
            dcQ47AROLResiduo = New DataColumn("Q47AROLResiduo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ47AROLResiduo)

            'Column: Q47AIntPass
            dcQ47AIntPass = New DataColumn("Q47AIntPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ47AIntPass)

            'Column: Q47AIntPassDed
            dcQ47AIntPassDed = New DataColumn("Q47AIntPassDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ47AIntPassDed)

            'Column: Q47AEccedenza
            dcQ47AEccedenza = New DataColumn("Q47AEccedenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ47AEccedenza)

            'Column: Q62ReddRF
            dcQ62ReddRF = New DataColumn("Q62ReddRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The Q62 group starts here and is the largest Q group. Its _Ires block starts from
            ' Q62Redd_Ires and adds Q62ReddRF_Ires last, so the two blocks begin with different
            ' columns.
            Columns.Add(dcQ62ReddRF)

            'Column: Q62Fondi
            dcQ62Fondi = New DataColumn("Q62Fondi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Fondi is second here, while Q62Fondi_Ires comes after Q62Totale_Ires.
            Columns.Add(dcQ62Fondi)

            'Column: Q62daRS175c1
            dcQ62daRS175c1 = New DataColumn("Q62daRS175c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62daRS175c1)

            'Column: Q62daRS175c2
            dcQ62daRS175c2 = New DataColumn("Q62daRS175c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62daRS175c2)

            'Column: Q62Redd
            dcQ62Redd = New DataColumn("Q62Redd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62Redd)

            'Column: Q62ImpEst
            dcQ62ImpEst = New DataColumn("Q62ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62ImpEst)

            'Column: Q62Totale
            dcQ62Totale = New DataColumn("Q62Totale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62Totale)

            'Column: Q62Rip
            dcQ62Rip = New DataColumn("Q62Rip", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Q62Rip is an Int16 within the Q62 amounts.
            Columns.Add(dcQ62Rip)

            'Column: Q62PerdLim
            dcQ62PerdLim = New DataColumn("Q62PerdLim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62PerdLim)

            'Column: Q62PerdPiena
            dcQ62PerdPiena = New DataColumn("Q62PerdPiena", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62PerdPiena)

            'Column: Q62StartUp
            dcQ62StartUp = New DataColumn("Q62StartUp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62StartUp)

            'Column: Q62ACE
            dcQ62ACE = New DataColumn("Q62ACE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62ACE)

            'Column: Q62TerzoSettore
            dcQ62TerzoSettore = New DataColumn("Q62TerzoSettore", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62TerzoSettore)

            'Column: Q62Imponibile
            dcQ62Imponibile = New DataColumn("Q62Imponibile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62Imponibile)

            'Column: Q62Imposta
            dcQ62Imposta = New DataColumn("Q62Imposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62Imposta)

            'Column: Q62Startup2
            dcQ62Startup2 = New DataColumn("Q62Startup2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62Startup2)

            'Column: Q62ErogLib
            dcQ62ErogLib = New DataColumn("Q62ErogLib", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62ErogLib)

            'Column: Q62AltrDet
            dcQ62AltrDet = New DataColumn("Q62AltrDet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62AltrDet)

            'Column: Q62Detrazioni
            dcQ62Detrazioni = New DataColumn("Q62Detrazioni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Detrazioni is paired in the _Ires block by Q62Detraz_Ires, a shortened name, so
            ' pairing by appending "_Ires" fails here as well.
            Columns.Add(dcQ62Detrazioni)

            'Column: Q62ImpNetta
            dcQ62ImpNetta = New DataColumn("Q62ImpNetta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62ImpNetta)

            'Column: Q62CredImpRit
            dcQ62CredImpRit = New DataColumn("Q62CredImpRit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62CredImpRit)

            'Column: Q62AlloggiSoc
            dcQ62AlloggiSoc = New DataColumn("Q62AlloggiSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62AlloggiSoc)

            'Column: Q62AltriCre
            dcQ62AltriCre = New DataColumn("Q62AltriCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62AltriCre)

            'Column: Q62CredImpImp
            dcQ62CredImpImp = New DataColumn("Q62CredImpImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62CredImpImp, Q62UnicoPrec, Q62DaRV, Q62EccPrec and Q62EccF24 have no _Ires twins.
            Columns.Add(dcQ62CredImpImp)

            'Column: Q62UnicoPrec
            dcQ62UnicoPrec = New DataColumn("Q62UnicoPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62UnicoPrec)

            'Column: Q62DaRV
            dcQ62DaRV = New DataColumn("Q62DaRV", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62DaRV)

            'Column: Q62EccPrec
            dcQ62EccPrec = New DataColumn("Q62EccPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62EccPrec)

            'Column: Q62EccF24
            dcQ62EccF24 = New DataColumn("Q62EccF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62EccF24)

            'Column: Q62IAccDov
            dcQ62IAccDov = New DataColumn("Q62IAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' The four Decimal acc columns of Q62 come before Q62Acc, which is an Int64 and a
            ' separate column.
            Columns.Add(dcQ62IAccDov)

            'Column: Q62IAccVer
            dcQ62IAccVer = New DataColumn("Q62IAccVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62IAccVer)

            'Column: Q62IIAccDov
            dcQ62IIAccDov = New DataColumn("Q62IIAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62IIAccDov)

            'Column: Q62IIAccVer
            dcQ62IIAccVer = New DataColumn("Q62IIAccVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62IIAccVer)

            'Column: Q62Acc
            dcQ62Acc = New DataColumn("Q62Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62Acc)

            'Column: Q62DaTR
            dcQ62DaTR = New DataColumn("Q62DaTR", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62DaTR)

            'Column: Q62ImpRat
            dcQ62ImpRat = New DataColumn("Q62ImpRat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62ImpRat)

            'Column: Q62ImpDeb
            dcQ62ImpDeb = New DataColumn("Q62ImpDeb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62ImpDeb)

            'Column: Q62ImpCre
            dcQ62ImpCre = New DataColumn("Q62ImpCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62ImpCre closes the Q62 group in this plain block.
            Columns.Add(dcQ62ImpCre)

            'Column: Q63IntPassPer
            dcQ63IntPassPer = New DataColumn("Q63IntPassPer", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q63 pairs current and previous values: IntPassPer with IntPassPerPrec and IntAtt
            ' with IntAttPrec, then IntPassDed and EccInt.
            Columns.Add(dcQ63IntPassPer)

            'Column: Q63IntPassPerPrec
            dcQ63IntPassPerPrec = New DataColumn("Q63IntPassPerPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ63IntPassPerPrec)

            'Column: Q63IntAtt
            dcQ63IntAtt = New DataColumn("Q63IntAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ63IntAtt)

            'Column: Q63IntAttPrec
            dcQ63IntAttPrec = New DataColumn("Q63IntAttPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ63IntAttPrec)

            'Column: Q63IntPassDed
            dcQ63IntPassDed = New DataColumn("Q63IntPassDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ63IntPassDed)

            'Column: Q63EccInt
            dcQ63EccInt = New DataColumn("Q63EccInt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ63EccInt)

            'Column: Q64PerPrec5
            dcQ64PerPrec5 = New DataColumn("Q64PerPrec5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q64 counts down from Q64PerPrec5, five previous periods where Q46 and Q65 have four,
            ' and puts Q64Periodo after them at the end.
            Columns.Add(dcQ64PerPrec5)

            'Column: Q64PerPrec4
            dcQ64PerPrec4 = New DataColumn("Q64PerPrec4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ64PerPrec4)

            'Column: Q64PerPrec3
            dcQ64PerPrec3 = New DataColumn("Q64PerPrec3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ64PerPrec3)

            'Column: Q64PerPrec2
            dcQ64PerPrec2 = New DataColumn("Q64PerPrec2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ64PerPrec2)

            'Column: Q64PerPrec
            dcQ64PerPrec = New DataColumn("Q64PerPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ64PerPrec)

            'Column: Q64Periodo
            dcQ64Periodo = New DataColumn("Q64Periodo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q64Periodo is five positions after Q64PerPrec5, whereas Q46Periodo and Q65Periodo
            ' sit at the start of their groups.
            Columns.Add(dcQ64Periodo)

            'Column: Q64IntPassDed
            dcQ64IntPassDed = New DataColumn("Q64IntPassDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q64IntPassDed follows the period columns and is not one of them.
            Columns.Add(dcQ64IntPassDed)

            'Column: Q65Periodo
            dcQ65Periodo = New DataColumn("Q65Periodo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q65Periodo leads bridator group, which is the reverse of Q64 above.
            Columns.Add(dcQ65Periodo)

            'Column: Q65PerPrec4
            dcQ65PerPrec4 = New DataColumn("Q65PerPrec4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ65PerPrec4)

            'Column: Q65PerPrec3
            dcQ65PerPrec3 = New DataColumn("Q65PerPrec3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ65PerPrec3)

            'Column: Q65PerPrec2
            dcQ65PerPrec2 = New DataColumn("Q65PerPrec2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ65PerPrec2)

            'Column: Q65PerPrec
            dcQ65PerPrec = New DataColumn("Q65PerPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ65PerPrec)

            'Column: Q66IntPass
            dcQ66IntPass = New DataColumn("Q66IntPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q66 uses the same six suffixes as Q47, from IntPass to AEccedenza.
            Columns.Add(dcQ66IntPass)

            'Column: Q66IntAtt
            dcQ66IntAtt = New DataColumn("Q66IntAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ66IntAtt)

            'Column: Q66AROLResiduo
            dcQ66AROLResiduo = New DataColumn("Q66AROLResiduo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ66AROLResiduo)

            'Column: Q66AIntPass
            dcQ66AIntPass = New DataColumn("Q66AIntPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ66AIntPass)

            'Column: Q66AIntPassDed
            dcQ66AIntPassDed = New DataColumn("Q66AIntPassDed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ66AIntPassDed)

            'Column: Q66AEccedenza
            dcQ66AEccedenza = New DataColumn("Q66AEccedenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ66AEccedenza)

            'Column: Q80MaggCor
            dcQ80MaggCor = New DataColumn("Q80MaggCor", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q80MaggCor and Q80Imp are the only Q80 columns.
            Columns.Add(dcQ80MaggCor)

            'Column: Q80Imp
            dcQ80Imp = New DataColumn("Q80Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ80Imp)

            'Column: Calc_Ires
            dcCalc_Ires = New DataColumn("Calc_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Calc_Ires is an Int16 placed just before the _Ires block.
            Columns.Add(dcCalc_Ires)

            'Column: N1DaRF66_Ires
            dcN1DaRF66_Ires = New DataColumn("N1DaRF66_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The _Ires columns start here. Each one is bridator own column, separate from the
            ' unsuffixed one above, and nothing in the table copies values between them.
            Columns.Add(dcN1DaRF66_Ires)

            'Column: N1DaRF_Ires
            dcN1DaRF_Ires = New DataColumn("N1DaRF_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1DaRF_Ires)

            'Column: N1DaRF73_Ires
            dcN1DaRF73_Ires = New DataColumn("N1DaRF73_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1DaRF73_Ires)

            'Column: N1DaRJ_Ires
            dcN1DaRJ_Ires = New DataColumn("N1DaRJ_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1DaRJ_Ires)

            'Column: N1DaRH7c2_Ires
            dcN1DaRH7c2_Ires = New DataColumn("N1DaRH7c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1DaRH7c2_Ires)

            'Column: N1DaRH7c1_Ires
            dcN1DaRH7c1_Ires = New DataColumn("N1DaRH7c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1DaRH7c1_Ires)

            'Column: N1DaRH8c1_Ires
            dcN1DaRH8c1_Ires = New DataColumn("N1DaRH8c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1DaRH8c1_Ires is the twin of N1DaRH8. The extra c1 means a name built by appending
            ' "_Ires" to N1DaRH8 does not exist in the table, and a lookup by that name returns
            ' Nothing from Columns rather than this column.
            Columns.Add(dcN1DaRH8c1_Ires)

            'Column: N1DivSuccMan_Ires
            dcN1DivSuccMan_Ires = New DataColumn("N1DivSuccMan_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1DivSuccMan_Ires)

            'Column: N1DivSucc_Ires
            dcN1DivSucc_Ires = New DataColumn("N1DivSucc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1DivSucc_Ires)

            'Column: N1Legge112Man_Ires
            dcN1Legge112Man_Ires = New DataColumn("N1Legge112Man_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1Legge112Man_Ires)

            'Column: N1Legge112_Ires
            dcN1Legge112_Ires = New DataColumn("N1Legge112_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1Legge112_Ires)

            'Column: N1Lib_Ires
            dcN1Lib_Ires = New DataColumn("N1Lib_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN1Lib_Ires)

            'Column: N1_Ires
            dcN1_Ires = New DataColumn("N1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N1_Ires closes the N1 part of the _Ires block, which has twelve companions where the
            ' plain N1 group has fourteen.
            Columns.Add(dcN1_Ires)

            'Column: N2DaRF66_Ires
            dcN2DaRF66_Ires = New DataColumn("N2DaRF66_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN2DaRF66_Ires)

            'Column: N2DaRF_Ires
            dcN2DaRF_Ires = New DataColumn("N2DaRF_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN2DaRF_Ires)

            'Column: N2DaRJ_Ires
            dcN2DaRJ_Ires = New DataColumn("N2DaRJ_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN2DaRJ_Ires)

            'Column: N2_Ires
            dcN2_Ires = New DataColumn("N2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN2_Ires)

            'Column: N3Limit_Ires
            dcN3Limit_Ires = New DataColumn("N3Limit_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Only three N3 columns have _Ires twins: N3Limit_Ires, N3ImpEst_Ires and N3_Ires.
            Columns.Add(dcN3Limit_Ires)

            'Column: N3ImpEst_Ires
            dcN3ImpEst_Ires = New DataColumn("N3ImpEst_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN3ImpEst_Ires)

            'Column: N3_Ires
            dcN3_Ires = New DataColumn("N3_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN3_Ires)

            'Column: N4DaRF60_Ires
            dcN4DaRF60_Ires = New DataColumn("N4DaRF60_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN4DaRF60_Ires)

            'Column: N4DaRF72_Ires
            dcN4DaRF72_Ires = New DataColumn("N4DaRF72_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN4DaRF72_Ires)

            'Column: N4Con_Ires
            dcN4Con_Ires = New DataColumn("N4Con_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' N4Con_Ires is an Int16 added before N4DiCui_Ires, the reverse of the plain N4Con and
            ' N4DiCui order.
            Columns.Add(dcN4Con_Ires)

            'Column: N4DiCui_Ires
            dcN4DiCui_Ires = New DataColumn("N4DiCui_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN4DiCui_Ires)

            'Column: N4PerdPiena_Ires
            dcN4PerdPiena_Ires = New DataColumn("N4PerdPiena_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN4PerdPiena_Ires)

            'Column: N4Ricevuta_Ires
            dcN4Ricevuta_Ires = New DataColumn("N4Ricevuta_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN4Ricevuta_Ires)

            'Column: N4_Ires
            dcN4_Ires = New DataColumn("N4_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN4_Ires)

            'Column: N5_daRH_Ires
            dcN5_daRH_Ires = New DataColumn("N5_daRH_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N5_daRH_Ires has no plain N5_daRH twin.
            Columns.Add(dcN5_daRH_Ires)

            'Column: N5_daRA_Ires
            dcN5_daRA_Ires = New DataColumn("N5_daRA_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN5_daRA_Ires)

            'Column: N5_daRB_Ires
            dcN5_daRB_Ires = New DataColumn("N5_daRB_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN5_daRB_Ires)

            'Column: N5PerdNoComp_Ires
            dcN5PerdNoComp_Ires = New DataColumn("N5PerdNoComp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN5PerdNoComp_Ires)

            'Column: N5PerdEsenti_Ires
            dcN5PerdEsenti_Ires = New DataColumn("N5PerdEsenti_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN5PerdEsenti_Ires)

            'Column: N5_Ires
            dcN5_Ires = New DataColumn("N5_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN5_Ires)

            'Column: N5ReddNetto_Ires
            dcN5ReddNetto_Ires = New DataColumn("N5ReddNetto_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN5ReddNetto_Ires)

            'Column: N5_RH_Ires
            dcN5_RH_Ires = New DataColumn("N5_RH_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN5_RH_Ires)

            'Column: N5AltriRedd_Ires
            dcN5AltriRedd_Ires = New DataColumn("N5AltriRedd_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN5AltriRedd_Ires)

            'Column: N5RimbOneri_Ires
            dcN5RimbOneri_Ires = New DataColumn("N5RimbOneri_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN5RimbOneri_Ires)

            'Column: N6DaRH14_Ires
            dcN6DaRH14_Ires = New DataColumn("N6DaRH14_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6DaRH14_Ires)

            'Column: N6DaRF58_Ires
            dcN6DaRF58_Ires = New DataColumn("N6DaRF58_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6DaRF58_Ires)

            'Column: N6DaRF63_Ires
            dcN6DaRF63_Ires = New DataColumn("N6DaRF63_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6DaRF63_Ires)

            'Column: N6Ese_Ires
            dcN6Ese_Ires = New DataColumn("N6Ese_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6Ese_Ires has no plain N6Ese twin. It takes the place where the plain block has its
            ' DaRS columns.
            Columns.Add(dcN6Ese_Ires)

            'Column: N6Redd_Ires
            dcN6Redd_Ires = New DataColumn("N6Redd_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6Redd_Ires)

            'Column: N6ACE_Ires
            dcN6ACE_Ires = New DataColumn("N6ACE_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6ACE_Ires)

            'Column: N6StartUp_Ires
            dcN6StartUp_Ires = New DataColumn("N6StartUp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6StartUp_Ires)

            'Column: N6Liberalita_Ires
            dcN6Liberalita_Ires = New DataColumn("N6Liberalita_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6Liberalita_Ires)

            'Column: N6ReddCompl_Ires
            dcN6ReddCompl_Ires = New DataColumn("N6ReddCompl_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6ReddCompl_Ires)

            'Column: N6CredImp_Ires
            dcN6CredImp_Ires = New DataColumn("N6CredImp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6CredImp_Ires)

            'Column: N6OneriDed_Ires
            dcN6OneriDed_Ires = New DataColumn("N6OneriDed_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6OneriDed_Ires)

            'Column: N6TerzoSettore_Ires
            dcN6TerzoSettore_Ires = New DataColumn("N6TerzoSettore_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN6TerzoSettore_Ires)

            'Column: N6_Ires
            dcN6_Ires = New DataColumn("N6_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6_Ires is the last of its group here, unlike the plain N6, which is followed by
            ' N6DaImposte and five more columns.
            Columns.Add(dcN6_Ires)

            'Column: N7Tass_Ires
            dcN7Tass_Ires = New DataColumn("N7Tass_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN7Tass_Ires)

            'Column: N7DiCui_IresFlag
            dcN7DiCui_IresFlag = New DataColumn("N7DiCui_IresFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' N7DiCui_IresFlag is an Int16 with "_Ires" in the middle of its name, so a filter on
            ' names ending with "_Ires" misses it.
            Columns.Add(dcN7DiCui_IresFlag)

            'Column: N7DiCui_Ires
            dcN7DiCui_Ires = New DataColumn("N7DiCui_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN7DiCui_Ires)

            'Column: N7Ali_Ires
            dcN7Ali_Ires = New DataColumn("N7Ali_Ires", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' N7Ali_Ires is a Decimal, like its twin N7Ali.
            Columns.Add(dcN7Ali_Ires)

            'Column: N7_Ires
            dcN7_Ires = New DataColumn("N7_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN7_Ires)

            'Column: N8ADiCui_Ires
            dcN8ADiCui_Ires = New DataColumn("N8ADiCui_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN8ADiCui_Ires)

            'Column: N8A_Ires
            dcN8A_Ires = New DataColumn("N8A_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN8A_Ires)

            'Column: N9_Ires
            dcN9_Ires = New DataColumn("N9_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN9_Ires)

            'Column: N10Startup_Ires
            dcN10Startup_Ires = New DataColumn("N10Startup_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10Startup_Ires)

            'Column: N10ErogLib_Ires
            dcN10ErogLib_Ires = New DataColumn("N10ErogLib_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10ErogLib_Ires)

            'Column: N10DetrArt151_Ires
            dcN10DetrArt151_Ires = New DataColumn("N10DetrArt151_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10DetrArt151_Ires)

            'Column: N10VeicElettr_Ires
            dcN10VeicElettr_Ires = New DataColumn("N10VeicElettr_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10VeicElettr_Ires)

            'Column: N10OspGalliera_Ires
            dcN10OspGalliera_Ires = New DataColumn("N10OspGalliera_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10OspGalliera_Ires)

            'Column: N10_Ires
            dcN10_Ires = New DataColumn("N10_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN10_Ires)

            'Column: N11DaTR_Ires
            dcN11DaTR_Ires = New DataColumn("N11DaTR_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N11DaTR_Ires has no plain N11DaTR twin.
            Columns.Add(dcN11DaTR_Ires)

            'Column: N11RimbOneri_Ires
            dcN11RimbOneri_Ires = New DataColumn("N11RimbOneri_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN11RimbOneri_Ires)

            'Column: N11_Ires
            dcN11_Ires = New DataColumn("N11_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN11_Ires)

            'Column: N12_Ires
            dcN12_Ires = New DataColumn("N12_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN12_Ires)

            'Column: N13_IresDaCE26
            dcN13_IresDaCE26 = New DataColumn("N13_IresDaCE26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N13_IresDaCE26 and N13_IresAltri also carry "_Ires" in the middle of the name, so an
            ' EndsWith("_Ires") test skips them.
            Columns.Add(dcN13_IresDaCE26)

            'Column: N13_IresAltri
            dcN13_IresAltri = New DataColumn("N13_IresAltri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN13_IresAltri)

            'Column: N13_Ires
            dcN13_Ires = New DataColumn("N13_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN13_Ires)

            'Column: N14DiCuiAbr_Ires
            dcN14DiCuiAbr_Ires = New DataColumn("N14DiCuiAbr_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14DiCuiAbr_Ires)

            'Column: N14ArtBonus_Ires
            dcN14ArtBonus_Ires = New DataColumn("N14ArtBonus_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14ArtBonus_Ires)

            'Column: N14SchoolBonus_Ires
            dcN14SchoolBonus_Ires = New DataColumn("N14SchoolBonus_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14SchoolBonus_Ires)

            'Column: N14SportBonus_Ires
            dcN14SportBonus_Ires = New DataColumn("N14SportBonus_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14SportBonus_Ires)

            'Column: N14BonificaAmb_Ires
            dcN14BonificaAmb_Ires = New DataColumn("N14BonificaAmb_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14BonificaAmb_Ires)

            'Column: N14AlloggiSoc_Ires
            dcN14AlloggiSoc_Ires = New DataColumn("N14AlloggiSoc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14AlloggiSoc_Ires)

            'Column: N14Fondazioni_Ires
            dcN14Fondazioni_Ires = New DataColumn("N14Fondazioni_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14Fondazioni_Ires)

            'Column: N14SocialBonus_Ires
            dcN14SocialBonus_Ires = New DataColumn("N14SocialBonus_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14SocialBonus_Ires)

            'Column: N14AltriCred_Ires
            dcN14AltriCred_Ires = New DataColumn("N14AltriCred_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N14AltriCred_Ires is the twin of N14AltriCred, not of N14AltriCre.
            Columns.Add(dcN14AltriCred_Ires)

            'Column: N14_Ires
            dcN14_Ires = New DataColumn("N14_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN14_Ires)

            'Column: N15RitNonUt_Ires
            dcN15RitNonUt_Ires = New DataColumn("N15RitNonUt_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN15RitNonUt_Ires)

            'Column: N15_Ires
            dcN15_Ires = New DataColumn("N15_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN15_Ires)

            'Column: N16_Ires
            dcN16_Ires = New DataColumn("N16_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN16_Ires)

            'Column: N17_Ires
            dcN17_Ires = New DataColumn("N17_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N17_Ires ends the N part of the _Ires block; N18 to N25 have no _Ires twins.
            Columns.Add(dcN17_Ires)

            'Column: Q43Reddito_Ires
            dcQ43Reddito_Ires = New DataColumn("Q43Reddito_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43Reddito_Ires)

            'Column: Q43Perdita_Ires
            dcQ43Perdita_Ires = New DataColumn("Q43Perdita_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43Perdita_Ires)

            'Column: Q43CredImp_Ires
            dcQ43CredImp_Ires = New DataColumn("Q43CredImp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43CredImp_Ires)

            'Column: Q43Flagc1_Ires
            dcQ43Flagc1_Ires = New DataColumn("Q43Flagc1_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Q43Flagc1_Ires is an Int16, like Q43Flagc1.
            Columns.Add(dcQ43Flagc1_Ires)

            'Column: Q43c1_Ires
            dcQ43c1_Ires = New DataColumn("Q43c1_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c1_Ires)

            'Column: Q43c2_Ires
            dcQ43c2_Ires = New DataColumn("Q43c2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c2_Ires)

            'Column: Q43c3_Ires
            dcQ43c3_Ires = New DataColumn("Q43c3_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c3_Ires)

            'Column: Q43Rip_Ires
            dcQ43Rip_Ires = New DataColumn("Q43Rip_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Q43Rip_Ires is an Int16, like Q43Rip.
            Columns.Add(dcQ43Rip_Ires)

            'Column: Q43c4_Ires
            dcQ43c4_Ires = New DataColumn("Q43c4_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c4_Ires)

            'Column: Q43c5_Ires
            dcQ43c5_Ires = New DataColumn("Q43c5_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c5_Ires)

            'Column: Q43c6_Ires
            dcQ43c6_Ires = New DataColumn("Q43c6_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c6_Ires)

            'Column: Q43c7_Ires
            dcQ43c7_Ires = New DataColumn("Q43c7_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c7_Ires)

            'Column: Q43c8_Ires
            dcQ43c8_Ires = New DataColumn("Q43c8_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c8_Ires)

            'Column: Q43c9_Ires
            dcQ43c9_Ires = New DataColumn("Q43c9_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c9_Ires)

            'Column: Q43c10_Ires
            dcQ43c10_Ires = New DataColumn("Q43c10_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c10_Ires)

            'Column: Q43c11_Ires
            dcQ43c11_Ires = New DataColumn("Q43c11_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c11_Ires)

            'Column: Q43c12_Ires
            dcQ43c12_Ires = New DataColumn("Q43c12_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c12_Ires)

            'Column: Q43AltreDetr_Ires
            dcQ43AltreDetr_Ires = New DataColumn("Q43AltreDetr_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43AltreDetr_Ires)

            'Column: Q43c13_Ires
            dcQ43c13_Ires = New DataColumn("Q43c13_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c13_Ires)

            'Column: Q43c14_Ires
            dcQ43c14_Ires = New DataColumn("Q43c14_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c14_Ires)

            'Column: Q43AlloggiSoc_Ires
            dcQ43AlloggiSoc_Ires = New DataColumn("Q43AlloggiSoc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43AlloggiSoc_Ires)

            'Column: Q43AltriCre_Ires
            dcQ43AltriCre_Ires = New DataColumn("Q43AltriCre_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43AltriCre_Ires)

            'Column: Q43c15_Ires
            dcQ43c15_Ires = New DataColumn("Q43c15_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c15_Ires)

            'Column: Q43ImpAcc_Ires
            dcQ43ImpAcc_Ires = New DataColumn("Q43ImpAcc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43ImpAcc_Ires ends the Q43 part of the _Ires block and has no plain twin. The plain
            ' Q43 stores its acc values in the four Decimal columns instead.
            Columns.Add(dcQ43ImpAcc_Ires)

            'Column: Q62Redd_Ires
            dcQ62Redd_Ires = New DataColumn("Q62Redd_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62Redd_Ires)

            'Column: Q62ImpEst_Ires
            dcQ62ImpEst_Ires = New DataColumn("Q62ImpEst_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62ImpEst_Ires)

            'Column: Q62Totale_Ires
            dcQ62Totale_Ires = New DataColumn("Q62Totale_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62Totale_Ires)

            'Column: Q62Fondi_Ires
            dcQ62Fondi_Ires = New DataColumn("Q62Fondi_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62Fondi_Ires)

            'Column: Q62Rip_Ires
            dcQ62Rip_Ires = New DataColumn("Q62Rip_Ires", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Q62Rip_Ires is an Int16, like Q62Rip.
            Columns.Add(dcQ62Rip_Ires)

            'Column: Q62PerdLim_Ires
            dcQ62PerdLim_Ires = New DataColumn("Q62PerdLim_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62PerdLim_Ires)

            'Column: Q62PerdPiena_Ires
            dcQ62PerdPiena_Ires = New DataColumn("Q62PerdPiena_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62PerdPiena_Ires)

            'Column: Q62StartUp_Ires
            dcQ62StartUp_Ires = New DataColumn("Q62StartUp_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62StartUp_Ires)

            'Column: Q62ACE_Ires
            dcQ62ACE_Ires = New DataColumn("Q62ACE_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62ACE_Ires)

            'Column: Q62TerzoSettore_Ires
            dcQ62TerzoSettore_Ires = New DataColumn("Q62TerzoSettore_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62TerzoSettore_Ires)

            'Column: Q62Imponibile_Ires
            dcQ62Imponibile_Ires = New DataColumn("Q62Imponibile_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62Imponibile_Ires)

            'Column: Q62Imposta_Ires
            dcQ62Imposta_Ires = New DataColumn("Q62Imposta_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62Imposta_Ires)

            'Column: Q62Startup2_Ires
            dcQ62Startup2_Ires = New DataColumn("Q62Startup2_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62Startup2_Ires)

            'Column: Q62ErogLib_Ires
            dcQ62ErogLib_Ires = New DataColumn("Q62ErogLib_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62ErogLib_Ires)

            'Column: Q62AltrDet_Ires
            dcQ62AltrDet_Ires = New DataColumn("Q62AltrDet_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62AltrDet_Ires)

            'Column: Q62Detraz_Ires
            dcQ62Detraz_Ires = New DataColumn("Q62Detraz_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62Detraz_Ires is the twin of Q62Detrazioni.
            Columns.Add(dcQ62Detraz_Ires)

            'Column: Q62ImpNetta_Ires
            dcQ62ImpNetta_Ires = New DataColumn("Q62ImpNetta_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62ImpNetta_Ires)

            'Column: Q62CredImpRit_Ires
            dcQ62CredImpRit_Ires = New DataColumn("Q62CredImpRit_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62CredImpRit_Ires)

            'Column: Q62AlloggiSoc_Ires
            dcQ62AlloggiSoc_Ires = New DataColumn("Q62AlloggiSoc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62AlloggiSoc_Ires)

            'Column: Q62AltriCre_Ires
            dcQ62AltriCre_Ires = New DataColumn("Q62AltriCre_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62AltriCre_Ires)

            'Column: Q62ImpAcc_Ires
            dcQ62ImpAcc_Ires = New DataColumn("Q62ImpAcc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62ImpAcc_Ires has no plain Q62ImpAcc twin.
            Columns.Add(dcQ62ImpAcc_Ires)

            'Column: Q62ReddRF_Ires
            dcQ62ReddRF_Ires = New DataColumn("Q62ReddRF_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q62ReddRF_Ires ends the _Ires block.
            Columns.Add(dcQ62ReddRF_Ires)

            'Column: ForzaDati
            dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ForzaDati takes at most one character, with the same DBNull-versus-empty distinction
            ' as FLAG.
            dcForzaDati.MaxLength = 1
            Columns.Add(dcForzaDati)

            'Column: Provenienza
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Provenienza is an Int16 and allows DBNull like the other nullable columns.
            Columns.Add(dcProvenienza)

            'Column: ForzaQuadroSocNoOp
            dcForzaQuadroSocNoOp = New DataColumn("ForzaQuadroSocNoOp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ForzaQuadroSocNoOp is capped at one character.
            dcForzaQuadroSocNoOp.MaxLength = 1
            Columns.Add(dcForzaQuadroSocNoOp)

            'Column: S_StartUp
            dcS_StartUp = New DataColumn("S_StartUp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' S_StartUp, S_Impegno and S_SogNoObb are one-character strings, while the S_ columns
            ' after them are Int16. Code looping over the S_ columns must handle both types.
            dcS_StartUp.MaxLength = 1
            Columns.Add(dcS_StartUp)

            'Column: S_Impegno
            dcS_Impegno = New DataColumn("S_Impegno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS_Impegno.MaxLength = 1
            Columns.Add(dcS_Impegno)

            'Column: S_SogNoObb
            dcS_SogNoObb = New DataColumn("S_SogNoObb", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS_SogNoObb.MaxLength = 1
            Columns.Add(dcS_SogNoObb)

            'Column: S_CausaEscl
            dcS_CausaEscl = New DataColumn("S_CausaEscl", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' S_CausaEscl through S_CasiPar are six Int16 columns, read back boxed as Short.
            Columns.Add(dcS_CausaEscl)

            'Column: S_CausaDisap
            dcS_CausaDisap = New DataColumn("S_CausaDisap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS_CausaDisap)

            'Column: S_SocNonOp
            dcS_SocNonOp = New DataColumn("S_SocNonOp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS_SocNonOp)

            'Column: S_Irap
            dcS_Irap = New DataColumn("S_Irap", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS_Irap)

            'Column: S_IVA
            dcS_IVA = New DataColumn("S_IVA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS_IVA)

            'Column: S_CasiPar
            dcS_CasiPar = New DataColumn("S_CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS_CasiPar)

            'Column: A2020_GG
            dcA2020_GG = New DataColumn("A2020_GG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Each of the three yearly groups, A2020, A2021 and A2022, has one Int16 GG column
            ' followed by nine Int64 amounts with the same suffixes in the same order.
            ' Corresponding columns are therefore ten ordinals apart from one group to the next.
            Columns.Add(dcA2020_GG)

            'Column: A2020_Beni
            dcA2020_Beni = New DataColumn("A2020_Beni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2020_Beni)

            'Column: A2020_ImmA10
            dcA2020_ImmA10 = New DataColumn("A2020_ImmA10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2020_ImmA10)

            'Column: A2020_ImmAb
            dcA2020_ImmAb = New DataColumn("A2020_ImmAb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2020_ImmAb)

            'Column: A2020_Imm
            dcA2020_Imm = New DataColumn("A2020_Imm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2020_Imm)

            'Column: A2020_Altre
            dcA2020_Altre = New DataColumn("A2020_Altre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2020_Altre)

            'Column: A2020_Ricavi
            dcA2020_Ricavi = New DataColumn("A2020_Ricavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2020_Ricavi)

            'Column: A2020_IncRim
            dcA2020_IncRim = New DataColumn("A2020_IncRim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2020_IncRim)

            'Column: A2020_Prov
            dcA2020_Prov = New DataColumn("A2020_Prov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2020_Prov)

            'Column: A2020_Comuni
            dcA2020_Comuni = New DataColumn("A2020_Comuni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2020_Comuni)

            'Column: A2021_GG
            dcA2021_GG = New DataColumn("A2021_GG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' A2021_GG starts the second yearly group, ten ordinals after A2020_GG.
            Columns.Add(dcA2021_GG)

            'Column: A2021_Beni
            dcA2021_Beni = New DataColumn("A2021_Beni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2021_Beni)

            'Column: A2021_ImmA10
            dcA2021_ImmA10 = New DataColumn("A2021_ImmA10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2021_ImmA10)

            'Column: A2021_ImmAb
            dcA2021_ImmAb = New DataColumn("A2021_ImmAb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2021_ImmAb)

            'Column: A2021_Imm
            dcA2021_Imm = New DataColumn("A2021_Imm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2021_Imm)

            'Column: A2021_Altre
            dcA2021_Altre = New DataColumn("A2021_Altre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2021_Altre)

            'Column: A2021_Ricavi
            dcA2021_Ricavi = New DataColumn("A2021_Ricavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2021_Ricavi)

            'Column: A2021_IncRim
            dcA2021_IncRim = New DataColumn("A2021_IncRim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2021_IncRim)

            'Column: A2021_Prov
            dcA2021_Prov = New DataColumn("A2021_Prov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2021_Prov)

            'Column: A2021_Comuni
            dcA2021_Comuni = New DataColumn("A2021_Comuni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2021_Comuni)

            'Column: A2022_GG
            dcA2022_GG = New DataColumn("A2022_GG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' A2022_GG starts the third yearly group, ten ordinals after A2021_GG.
            Columns.Add(dcA2022_GG)

            'Column: A2022_Beni
            dcA2022_Beni = New DataColumn("A2022_Beni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2022_Beni)

            'Column: A2022_ImmA10
            dcA2022_ImmA10 = New DataColumn("A2022_ImmA10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2022_ImmA10)

            'Column: A2022_ImmAb
            dcA2022_ImmAb = New DataColumn("A2022_ImmAb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2022_ImmAb)

            'Column: A2022_Imm
            dcA2022_Imm = New DataColumn("A2022_Imm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2022_Imm)

            'Column: A2022_Altre
            dcA2022_Altre = New DataColumn("A2022_Altre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2022_Altre)

            'Column: A2022_Ricavi
            dcA2022_Ricavi = New DataColumn("A2022_Ricavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2022_Ricavi)

            'Column: A2022_IncRim
            dcA2022_IncRim = New DataColumn("A2022_IncRim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2022_IncRim)

            'Column: A2022_Prov
            dcA2022_Prov = New DataColumn("A2022_Prov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2022_Prov)

            'Column: A2022_Comuni
            dcA2022_Comuni = New DataColumn("A2022_Comuni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcA2022_Comuni)

            'Column: Med_Beni
            dcMed_Beni = New DataColumn("Med_Beni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The Med_ group has the same nine amount suffixes as the yearly groups but no GG
            ' column, so it is nine columns wide, not ten, and offsets taken from the yearly
            ' groups are off by one here.
            Columns.Add(dcMed_Beni)

            'Column: Med_ImmA10
            dcMed_ImmA10 = New DataColumn("Med_ImmA10", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMed_ImmA10)

            'Column: Med_ImmAb
            dcMed_ImmAb = New DataColumn("Med_ImmAb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMed_ImmAb)

            'Column: Med_Imm
            dcMed_Imm = New DataColumn("Med_Imm", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMed_Imm)

            'Column: Med_Altre
            dcMed_Altre = New DataColumn("Med_Altre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMed_Altre)

            'Column: Med_Ricavi
            dcMed_Ricavi = New DataColumn("Med_Ricavi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMed_Ricavi)

            'Column: Med_IncRim
            dcMed_IncRim = New DataColumn("Med_IncRim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMed_IncRim)

            'Column: Med_Prov
            dcMed_Prov = New DataColumn("Med_Prov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMed_Prov)

            'Column: Med_Comuni
            dcMed_Comuni = New DataColumn("Med_Comuni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMed_Comuni)

            'Column: Rip_Bil
            dcRip_Bil = New DataColumn("Rip_Bil", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' Rip_Bil is an Int16 standing alone between the Med_ and S117 groups.
            Columns.Add(dcRip_Bil)

            'Column: S117_c1
            dcS117_c1 = New DataColumn("S117_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S117 to S122 each have two columns, c1 and c4, added in that order, so the six pairs
            ' take twelve consecutive ordinals.
            Columns.Add(dcS117_c1)

            'Column: S117_c4
            dcS117_c4 = New DataColumn("S117_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS117_c4)

            'Column: S118_c1
            dcS118_c1 = New DataColumn("S118_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS118_c1)

            'Column: S118_c4
            dcS118_c4 = New DataColumn("S118_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS118_c4)

            'Column: S119_c1
            dcS119_c1 = New DataColumn("S119_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS119_c1)

            'Column: S119_c4
            dcS119_c4 = New DataColumn("S119_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS119_c4)

            'Column: S120_c1
            dcS120_c1 = New DataColumn("S120_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS120_c1)

            'Column: S120_c4
            dcS120_c4 = New DataColumn("S120_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS120_c4)

            'Column: S121_c1
            dcS121_c1 = New DataColumn("S121_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS121_c1)

            'Column: S121_c4
            dcS121_c4 = New DataColumn("S121_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS121_c4)

            'Column: S122_c1
            dcS122_c1 = New DataColumn("S122_c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS122_c1)

            'Column: S122_c4
            dcS122_c4 = New DataColumn("S122_c4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS122_c4)

            'Column: S123_c2
            dcS123_c2 = New DataColumn("S123_c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S123 breaks the pattern with c2, c3 and c5 and has no c1 or c4.
            Columns.Add(dcS123_c2)

            'Column: S123_c3
            dcS123_c3 = New DataColumn("S123_c3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS123_c3)

            'Column: S123_c5
            dcS123_c5 = New DataColumn("S123_c5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS123_c5)

            'Column: S124Agev
            dcS124Agev = New DataColumn("S124Agev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' S124Agev and S124VarAum precede S124, and S125 follows as a single column.
            Columns.Add(dcS124Agev)

            'Column: S124VarAum
            dcS124VarAum = New DataColumn("S124VarAum", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS124VarAum)

            'Column: S124
            dcS124 = New DataColumn("S124", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS124)

            'Column: S125
            dcS125 = New DataColumn("S125", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS125)

            'Column: SoggOp
            dcSoggOp = New DataColumn("SoggOp", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SoggOp is capped at one character.
            dcSoggOp.MaxLength = 1
            Columns.Add(dcSoggOp)

            'Column: TR_ImpRat
            dcTR_ImpRat = New DataColumn("TR_ImpRat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Each TR_ group holds two Int64 columns, ImpRat and Rata, followed by twelve Decimal
            ' columns, Rata, RataInt and RataTot for each of the II to V instalment names,
            ' fourteen columns in all. TR_IIRataTot is stored and does not follow TR_IIRata or
            ' TR_IIRataInt.
            Columns.Add(dcTR_ImpRat)

            'Column: TR_Rata
            dcTR_Rata = New DataColumn("TR_Rata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_Rata)

            'Column: TR_IIRata
            dcTR_IIRata = New DataColumn("TR_IIRata", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' From here to TR_VRataTot the TR_ values are Decimal. Adding an Int64 TR_Rata to a
            ' Decimal TR_IIRata in Visual Basic yields a Decimal, and writing that result back
            ' into an Int64 column converts it to a whole number.
            Columns.Add(dcTR_IIRata)

            'Column: TR_IIRataInt
            dcTR_IIRataInt = New DataColumn("TR_IIRataInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IIRataInt)

            'Column: TR_IIRataTot
            dcTR_IIRataTot = New DataColumn("TR_IIRataTot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IIRataTot)

            'Column: TR_IIIRata
            dcTR_IIIRata = New DataColumn("TR_IIIRata", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IIIRata)

            'Column: TR_IIIRataInt
            dcTR_IIIRataInt = New DataColumn("TR_IIIRataInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IIIRataInt)

            'Column: TR_IIIRataTot
            dcTR_IIIRataTot = New DataColumn("TR_IIIRataTot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IIIRataTot)

            'Column: TR_IVRata
            dcTR_IVRata = New DataColumn("TR_IVRata", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IVRata)

            'Column: TR_IVRataInt
            dcTR_IVRataInt = New DataColumn("TR_IVRataInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IVRataInt)

            'Column: TR_IVRataTot
            dcTR_IVRataTot = New DataColumn("TR_IVRataTot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IVRataTot)

            'Column: TR_VRata
            dcTR_VRata = New DataColumn("TR_VRata", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_VRata)

            'Column: TR_VRataInt
            dcTR_VRataInt = New DataColumn("TR_VRataInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_VRataInt)

            'Column: TR_VRataTot
            dcTR_VRataTot = New DataColumn("TR_VRataTot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_VRataTot)

            'Column: TR_ImpRat_Com
            dcTR_ImpRat_Com = New DataColumn("TR_ImpRat_Com", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The _Com TR_ group repeats the base group's fourteen names and types with a _Com
            ' suffix, so each _Com column is fourteen ordinals after its unsuffixed twin.
            Columns.Add(dcTR_ImpRat_Com)

            'Column: TR_Rata_Com
            dcTR_Rata_Com = New DataColumn("TR_Rata_Com", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_Rata_Com)

            'Column: TR_IIRata_Com
            dcTR_IIRata_Com = New DataColumn("TR_IIRata_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IIRata_Com)

            'Column: TR_IIRataInt_Com
            dcTR_IIRataInt_Com = New DataColumn("TR_IIRataInt_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IIRataInt_Com)

            'Column: TR_IIRataTot_Com
            dcTR_IIRataTot_Com = New DataColumn("TR_IIRataTot_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IIRataTot_Com)

            'Column: TR_IIIRata_Com
            dcTR_IIIRata_Com = New DataColumn("TR_IIIRata_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IIIRata_Com)

            'Column: TR_IIIRataInt_Com
            dcTR_IIIRataInt_Com = New DataColumn("TR_IIIRataInt_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IIIRataInt_Com)

            'Column: TR_IIIRataTot_Com
            dcTR_IIIRataTot_Com = New DataColumn("TR_IIIRataTot_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IIIRataTot_Com)

            'Column: TR_IVRata_Com
            dcTR_IVRata_Com = New DataColumn("TR_IVRata_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IVRata_Com)

            'Column: TR_IVRataInt_Com
            dcTR_IVRataInt_Com = New DataColumn("TR_IVRataInt_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IVRataInt_Com)

            'Column: TR_IVRataTot_Com
            dcTR_IVRataTot_Com = New DataColumn("TR_IVRataTot_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IVRataTot_Com)

            'Column: TR_VRata_Com
            dcTR_VRata_Com = New DataColumn("TR_VRata_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_VRata_Com)

            'Column: TR_VRataInt_Com
            dcTR_VRataInt_Com = New DataColumn("TR_VRataInt_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_VRataInt_Com)

            'Column: TR_VRataTot_Com
            dcTR_VRataTot_Com = New DataColumn("TR_VRataTot_Com", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_VRataTot_Com)

            'Column: TR_ImpRat_Add
            dcTR_ImpRat_Add = New DataColumn("TR_ImpRat_Add", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The _Add TR_ group repeats the same fourteen names with an _Add suffix, fourteen
            ' ordinals after the _Com group.
            Columns.Add(dcTR_ImpRat_Add)

            'Column: TR_Rata_Add
            dcTR_Rata_Add = New DataColumn("TR_Rata_Add", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_Rata_Add)

            'Column: TR_IIRata_Add
            dcTR_IIRata_Add = New DataColumn("TR_IIRata_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IIRata_Add)

            'Column: TR_IIRataInt_Add
            dcTR_IIRataInt_Add = New DataColumn("TR_IIRataInt_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IIRataInt_Add)

            'Column: TR_IIRataTot_Add
            dcTR_IIRataTot_Add = New DataColumn("TR_IIRataTot_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IIRataTot_Add)

            'Column: TR_IIIRata_Add
            dcTR_IIIRata_Add = New DataColumn("TR_IIIRata_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IIIRata_Add)

            'Column: TR_IIIRataInt_Add
            dcTR_IIIRataInt_Add = New DataColumn("TR_IIIRataInt_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IIIRataInt_Add)

            'Column: TR_IIIRataTot_Add
            dcTR_IIIRataTot_Add = New DataColumn("TR_IIIRataTot_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IIIRataTot_Add)

            'Column: TR_IVRata_Add
            dcTR_IVRata_Add = New DataColumn("TR_IVRata_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IVRata_Add)

            'Column: TR_IVRataInt_Add
            dcTR_IVRataInt_Add = New DataColumn("TR_IVRataInt_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IVRataInt_Add)

            'Column: TR_IVRataTot_Add
            dcTR_IVRataTot_Add = New DataColumn("TR_IVRataTot_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_IVRataTot_Add)

            'Column: TR_VRata_Add
            dcTR_VRata_Add = New DataColumn("TR_VRata_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_VRata_Add)

            'Column: TR_VRataInt_Add
            dcTR_VRataInt_Add = New DataColumn("TR_VRataInt_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_VRataInt_Add)

            'Column: TR_VRataTot_Add
            dcTR_VRataTot_Add = New DataColumn("TR_VRataTot_Add", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTR_VRataTot_Add)

            'Column: NumModZoneFranche
            dcNumModZoneFranche = New DataColumn("NumModZoneFranche", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumModZoneFranche is an Int16. NumModZES, also Int16, is added much later.
            Columns.Add(dcNumModZoneFranche)

            'Column: RipRF_QSezXVIII
            dcRipRF_QSezXVIII = New DataColumn("RipRF_QSezXVIII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' RipRF_QSezXVIII and Q62ReddFlag are Int16 columns. Q62ReddFlag lies outside the Q62
            ' block in ordinal order.
            Columns.Add(dcRipRF_QSezXVIII)

            'Column: Q62ReddFlag
            dcQ62ReddFlag = New DataColumn("Q62ReddFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ62ReddFlag)

            'Column: ReddImpr_P
            dcReddImpr_P = New DataColumn("ReddImpr_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' The _P block starts here: twenty-four Int64 columns from ReddImpr_P to IresCre_P.
            ' Their names do not repeat the N or Q stems, so nothing links them to other columns
            ' by name.
            Columns.Add(dcReddImpr_P)

            'Column: ReddImpMar_P
            dcReddImpMar_P = New DataColumn("ReddImpMar_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddImpMar_P)

            'Column: ReddPartecip_P
            dcReddPartecip_P = New DataColumn("ReddPartecip_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddPartecip_P)

            'Column: ReddDiv_P
            dcReddDiv_P = New DataColumn("ReddDiv_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddDiv_P)

            'Column: ReddTerr_P
            dcReddTerr_P = New DataColumn("ReddTerr_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddTerr_P)

            'Column: ReddFabb_P
            dcReddFabb_P = New DataColumn("ReddFabb_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddFabb_P)

            'Column: PlusvNatFin_P
            dcPlusvNatFin_P = New DataColumn("PlusvNatFin_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPlusvNatFin_P)

            'Column: ReddCompl_P
            dcReddCompl_P = New DataColumn("ReddCompl_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddCompl_P)

            'Column: CredImp_P
            dcCredImp_P = New DataColumn("CredImp_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCredImp_P)

            'Column: PerdScomp_P
            dcPerdScomp_P = New DataColumn("PerdScomp_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerdScomp_P)

            'Column: ACEStartLib_P
            dcACEStartLib_P = New DataColumn("ACEStartLib_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcACEStartLib_P)

            'Column: ReddImpon_P
            dcReddImpon_P = New DataColumn("ReddImpon_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddImpon_P)

            'Column: ImpReddImpon_P
            dcImpReddImpon_P = New DataColumn("ImpReddImpon_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImpReddImpon_P)

            'Column: DetrazImp_P
            dcDetrazImp_P = New DataColumn("DetrazImp_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDetrazImp_P)

            'Column: ImpNetta_P
            dcImpNetta_P = New DataColumn("ImpNetta_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImpNetta_P)

            'Column: AltCredImp_P
            dcAltCredImp_P = New DataColumn("AltCredImp_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAltCredImp_P)

            'Column: RitTot_P
            dcRitTot_P = New DataColumn("RitTot_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRitTot_P)

            'Column: Ires_P
            dcIres_P = New DataColumn("Ires_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIres_P)

            'Column: CredImpRU_P
            dcCredImpRU_P = New DataColumn("CredImpRU_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCredImpRU_P)

            'Column: EccPrecDic_P
            dcEccPrecDic_P = New DataColumn("EccPrecDic_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccPrecDic_P)

            'Column: EccCompF24_P
            dcEccCompF24_P = New DataColumn("EccCompF24_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccCompF24_P)

            'Column: AccEcc_P
            dcAccEcc_P = New DataColumn("AccEcc_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAccEcc_P)

            'Column: IresDeb_P
            dcIresDeb_P = New DataColumn("IresDeb_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIresDeb_P)

            'Column: IresCre_P
            dcIresCre_P = New DataColumn("IresCre_P", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' IresCre_P ends the _P block.
            Columns.Add(dcIresCre_P)

            'Column: N6DaRH9_Ires
            dcN6DaRH9_Ires = New DataColumn("N6DaRH9_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N6DaRH9_Ires comes after the _P block, away from the other N6 _Ires columns. Bridator
            ' ordinal follows IresCre_P.
            Columns.Add(dcN6DaRH9_Ires)

            'Column: S430Flag
            dcS430Flag = New DataColumn("S430Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' S430Flag is an Int16 while S430 is a one-character string. Despite the shared stem,
            ' the two need different reads.
            Columns.Add(dcS430Flag)

            'Column: S430
            dcS430 = New DataColumn("S430", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS430.MaxLength = 1
            Columns.Add(dcS430)

            'Column: Q43c17Man
            dcQ43c17Man = New DataColumn("Q43c17Man", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' Q43c17Man and Q43c17EccRV belong to Q43 by name but sit here, far from Q43c17, so
            ' code that gathers Q43 columns by a contiguous ordinal range misses them.
            Columns.Add(dcQ43c17Man)

            'Column: Q43c17EccRV
            dcQ43c17EccRV = New DataColumn("Q43c17EccRV", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ43c17EccRV)

            'Column: N18DaRU
            dcN18DaRU = New DataColumn("N18DaRU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            ' N18DaRU and N18DaRS belong to N18 by name but are added here, well after N18.
            Columns.Add(dcN18DaRU)

            'Column: N18DaRS
            dcN18DaRS = New DataColumn("N18DaRS", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcN18DaRS)

            'Column: NumModZES
            dcNumModZES = New DataColumn("NumModZES", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            ' NumModZES is an Int16, like NumModZoneFranche.
            Columns.Add(dcNumModZES)

            'Column: Sys_NumArc
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc, at most three characters, is the third column of the unique key. For
            ' example, with ChiavePadre "0001" and ChiaveCustom "001", rows holding Sys_NumArc
            ' "001" and "002" can both be added, but a second row repeating "001" breaks the
            ' constraint and is rejected with a ConstraintException.
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            'Column: Sys_Identity
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' With AllowDBNull False, Sys_Identity can never hold DBNull, and AutoIncrement below
            ' is what fills it, so callers do not have to set it.
            dcSys_Identity.AllowDBNull = False
            ' AutoIncrement gives each new row the next number when the row is created by NewRow,
            ' before it is added to the table.
            dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, the rows created in one table instance get 1, 2, 3 and so
            ' on, in creation order. A number is not given out again after bridator row is deleted, so
            ' gaps stay.
            dcSys_Identity.AutoIncrementSeed = 1
            ' With step 1 the Int32 counter goes up by one per row. It tops out at 2,147,483,647,
            ' far above the row count of any one table instance.
            dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity is not part of the unique key, which is built from ChiavePadre,
            ' ChiaveCustom and Sys_NumArc only.
            Columns.Add(dcSys_Identity)

            'Column: Sys_NumDic
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic is required but has no default and no auto numbering. A row added with
            ' Rows.Add before code sets it throws a NoNullAllowedException, so callers must fill
            ' it first.
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is the last column added. Right after it, InitClass adds the
            ' UniqueConstraint "Uqc760_029" flagged as primary key, which can only be built now
            ' that all three of its columns are in the table. Adding another constraint with that
            ' name would throw a DuplicateNameException, and while the owning DataSet has
            ' EnforceConstraints set to False, duplicates are not checked until it is set back to
            ' True.
            Columns.Add(dcSys_NumDic)

            'Constraint: Uqc760_029
            Constraints.Add(New UniqueConstraint("Uqc760_029", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub 'InitClass

    End Class
End Class
