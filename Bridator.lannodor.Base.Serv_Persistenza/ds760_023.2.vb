Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_023
    Inherits DataSetBase

    Partial Public Class _760_023DataTable
        Inherits DataTableBase

        Implements System.Collections.IEnumerable

#Region " Costruttore "

        '''<summary>
        '''Inizializzazioni della classe
        '''</summary>
        '''<remarks>
        '''Inizializza le colonne della tabella
        '''</remarks>

        Private Sub InitClass()

            ' Columns are added in a fixed order, and each one takes the next ordinal. FLAG is
            ' Columns(0), DatVar is Columns(1), and Sys_NumDic is the last. Inserting, removing or
            ' moving a column shifts every later ordinal and the element order written by
            ' WriteXml. The Nothing expression makes every column a plain stored value.
            ' MappingType.Element writes each column as a child element of the row rather than as
            ' an attribute.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), _
                                            Nothing, System.Data.MappingType.Element)

            ' MaxLength is enforced on string columns. Setting FLAG to a value of two or more
            ' characters raises ArgumentException rather than truncating it. An unset FLAG is
            ' DBNull, not an empty string.
            dcFLAG.MaxLength = 1
            ' Columns.Add gives the column to this table and sets its Table property. One
            ' DataColumn object can belong to only one table, so adding dcFLAG to another table
            ' while it is here raises ArgumentException. A second column named FLAG in this
            ' collection raises DuplicateNameException. The dcFLAG field and Columns("FLAG") refer
            ' to the same object, so a property changed through either is seen through both. Every
            ' later Add in this method follows the same rules.
            Me.Columns.Add(dcFLAG)

            ' Each column is built with the constructor that takes a name, a type, an expression
            ' and a mapping. The name given here is the key for Columns("DatVar") and for
            ' row("DatVar"). With Element mapping and no namespace set on the column, it is also
            ' the element name each row writes to XML. Renaming a column therefore changes both
            ' lookups and the written XML at once.
            dcDatVar = New DataColumn("DatVar", GetType(System.String), _
                                            Nothing, System.Data.MappingType.Element)

            ' DatVar holds at most 6 characters and OraVar at most 4. Only the length is checked,
            ' not the content. Because both are strings, sorting or comparing them compares text
            ' character by character, not numbers.
            dcDatVar.MaxLength = 6
            ' MaxLength is set while the column is not yet in any table, so no stored values are
            ' checked against it at this point. The limit applies to each value assigned to a row
            ' from then on. Every string column in this method follows the same order: the limit
            ' first, then Add.
            Me.Columns.Add(dcDatVar)

            ' OraVar takes ordinal 2, between DatVar at 1 and FlagEdit at 3. Code that reads these
            ' columns with row(1), row(2) or row(3) instead of by name depends on this exact order
            ' and on no column being placed before them.
            dcOraVar = New DataColumn("OraVar", GetType(System.String), _
                                            Nothing, System.Data.MappingType.Element)

            ' With MaxLength 4, a four-character value such as "abcd" is stored, while "abcde" is
            ' rejected when it is assigned. A shorter value such as "ab" is stored as given, with
            ' no padding added to reach four characters.
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            ' FlagEdit, like FLAG, ForzaQuadro, Conf and Q96SocNoOp, has a one-character limit.
            ' The limit counts characters, so a single space is a valid value. That space differs
            ' both from an empty string, which is also accepted, and from DBNull, which is what a
            ' row holds until the column is set.
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), _
                                            Nothing, System.Data.MappingType.Element)

            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            ' ChiavePadre is the first of the three key columns and the first value Rows.Find
            ' expects. Because it is a String, keys compare as text. "1" and "0001" are two
            ' different values, so the unique key accepts rows with those two ChiavePadre values
            ' even when their ChiaveCustom and Sys_NumArc are the same.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), _
                                            Nothing, System.Data.MappingType.Element)

            ' ChiavePadre takes up to 4 characters, and ChiaveCustom and Sys_NumArc up to 3 each,
            ' so a full key is at most 10 characters of text.
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only a marker in ExtendedProperties. ADO.NET does not act on it,
            ' and uniqueness comes from the constraint at the end of this method. Sys_NumArc
            ' belongs to that constraint but carries no such marker, so code that reads the marker
            ' finds two key columns, not three.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)

            ' ChiaveCustom is the second key column. Its limit of 3 is one less than
            ' ChiavePadre's, so a four-character value such as "0001", which fits ChiavePadre, is
            ' rejected here when assigned. Code that moves values between these two columns has to
            ' stay within the smaller limit.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), _
                                            Nothing, System.Data.MappingType.Element)

            dcChiaveCustom.MaxLength = 3
            ' ExtendedProperties is a PropertyCollection, which derives from Hashtable, so a
            ' second Add of the key "PK" on the same column raises ArgumentException. The stored
            ' value is a boxed Boolean, so code that reads it back receives an Object and must
            ' convert it before testing it.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(System.String), _
                                            Nothing, System.Data.MappingType.Element)

            dcForzaQuadro.MaxLength = 1
            ' ForzaQuadro is the last column before the numeric columns begin. From Calc_Q down to
            ' Q106ContrIRES every column is Int16, Int64 or Decimal, except Conf and Q96SocNoOp,
            ' which are one-character strings. Code that walks that range and treats each value as
            ' a number must skip those two.
            Me.Columns.Add(dcForzaQuadro)

            ' Calc_Q is Int16, so it holds -32768 to 32767. A value outside that range cannot be
            ' stored, and the assignment raises an exception.
            dcCalc_Q = New DataColumn("Calc_Q", GetType(System.Int16), _
                                            Nothing, System.Data.MappingType.Element)

            ' Calc_Q stores its values as boxed Short. After an IsNull check,
            ' DirectCast(row(dcCalc_Q), Short) works. DirectCast(row(dcCalc_Q), Integer) raises
            ' InvalidCastException even when a value is present, because DirectCast does not
            ' convert between numeric types. CShort and CInt convert the value, so both accept the
            ' stored Short.
            Me.Columns.Add(dcCalc_Q)

            ' From here most amount columns are Int64 with no default, so an amount that was never
            ' set is DBNull rather than 0. Reading one with CLng or DirectCast without first
            ' testing IsNull raises InvalidCastException. The largest value a column can hold is
            ' 9,223,372,036,854,775,807.
            dcQ1 = New DataColumn("Q1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            ' An Int64 column converts an assigned value of another numeric type, so assigning the
            ' Integer 500 to Q1 stores the Long 500. Reading it back therefore yields a boxed
            ' Long. After an IsNull check, CLng(row(dcQ1)) works, while DirectCast(row(dcQ1),
            ' Integer) raises InvalidCastException. A value that cannot be converted to Int64,
            ' such as the string "abc", is rejected when assigned.
            Me.Columns.Add(dcQ1)

            dcPlusvCaf = New DataColumn("PlusvCaf", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcPlusvCaf)

            ' TotPlusv is a stored column, not an expression column. Nothing in the table keeps it
            ' in step with other columns, so whoever changes the parts must set it as well.
            dcTotPlusv = New DataColumn("TotPlusv", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            ' Counting from FLAG at 0, the ordinals so far are DatVar 1, OraVar 2, FlagEdit 3,
            ' ChiavePadre 4, ChiaveCustom 5, ForzaQuadro 6, Calc_Q 7, Q1 8 and PlusvCaf 9, so
            ' TotPlusv is Columns(10). Adding one column anywhere before PlusvCaf would make
            ' Columns(10) return PlusvCaf and move TotPlusv to 11.
            Me.Columns.Add(dcTotPlusv)

            dcImpSosDov = New DataColumn("ImpSosDov", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcImpSosDov)

            dcCredImpr = New DataColumn("CredImpr", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcCredImpr)

            ' Q6 follows CredImpr, and the table has no Q2 to Q5 columns. Columns("Q2") therefore
            ' returns Nothing rather than raising, and a later member access on that Nothing
            ' raises NullReferenceException. Code that builds column names from a counter must
            ' test each lookup before using it.
            dcQ6 = New DataColumn("Q6", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ6)

            dcImpSosDeb_I = New DataColumn("ImpSosDeb_I", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcImpSosDeb_I)

            dcEccIres = New DataColumn("EccIres", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcEccIres)

            dcImpSosVers = New DataColumn("ImpSosVers", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcImpSosVers)

            ' Q9Plusv through Q9Imposta are seven Int64 columns in a row: Plusv, Min, Impon, Perd,
            ' PerdPiena, ImponNetto and Imposta. Each holds its own stored value and none is an
            ' expression. For example, Q9ImponNetto does not change when Q9Impon or Q9Perd is
            ' changed. Any relation among these seven exists only in the code that writes them.
            dcQ9Plusv = New DataColumn("Q9Plusv", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9Plusv)

            dcQ9Min = New DataColumn("Q9Min", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9Min)

            dcQ9Impon = New DataColumn("Q9Impon", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9Impon)

            dcQ9Perd = New DataColumn("Q9Perd", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9Perd)

            dcQ9PerdPiena = New DataColumn("Q9PerdPiena", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9PerdPiena)

            dcQ9ImponNetto = New DataColumn("Q9ImponNetto", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9ImponNetto)

            dcQ9Imposta = New DataColumn("Q9Imposta", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9Imposta)

            ' Q9NumRate is Int16, while the instalment columns after it are Decimal. The schema
            ' does not tie this count to how many instalment columns are filled.
            dcQ9NumRate = New DataColumn("Q9NumRate", GetType(System.Int16), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9NumRate)

            ' Q9RataAnn is Int64, so unlike the Decimal instalment columns after it, it cannot
            ' keep a fractional part. A value such as 100.25 keeps its .25 in Q9IIRata, but the
            ' same value cannot be carried into Q9RataAnn with its fraction intact.
            dcQ9RataAnn = New DataColumn("Q9RataAnn", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9RataAnn)

            ' The instalment columns from II onward are Decimal, unlike the Int64 amounts above,
            ' so they can carry a fractional part. Each instalment has Rata, RataInt and RataTot
            ' columns, and the table does not compute RataTot from the other two. The same pattern
            ' repeats for III, IV and V, and for Q14, Q19, Q24 and Q52.
            dcQ9IIRata = New DataColumn("Q9IIRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9IIRata)

            dcQ9IIRataInt = New DataColumn("Q9IIRataInt", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9IIRataInt)

            dcQ9IIRataTot = New DataColumn("Q9IIRataTot", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9IIRataTot)

            ' Q9 has four instalment sets, II, III, IV and V. Each set has three Decimal columns
            ' in the order Rata, RataInt, RataTot, so twelve Decimal columns run from Q9IIRata to
            ' Q9VRataTot. A loop over these sets can step three columns at a time by position only
            ' while this order is kept.
            dcQ9IIIRata = New DataColumn("Q9IIIRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9IIIRata)

            dcQ9IIIRataInt = New DataColumn("Q9IIIRataInt", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9IIIRataInt)

            dcQ9IIIRataTot = New DataColumn("Q9IIIRataTot", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9IIIRataTot)

            dcQ9IVRata = New DataColumn("Q9IVRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9IVRata)

            dcQ9IVRataInt = New DataColumn("Q9IVRataInt", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9IVRataInt)

            dcQ9IVRataTot = New DataColumn("Q9IVRataTot", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9IVRataTot)

            ' The V set is the last one for Q9, and Q14 also stops at V, so Columns("Q9VIRata")
            ' returns Nothing. Only Q92 and Q93 reach a VI instalment. Their instalments are
            ' single Rata columns with no RataInt or RataTot beside them.
            dcQ9VRata = New DataColumn("Q9VRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9VRata)

            dcQ9VRataInt = New DataColumn("Q9VRataInt", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9VRataInt)

            dcQ9VRataTot = New DataColumn("Q9VRataTot", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ9VRataTot)

            ' Q10c1 and Q10c2 are the only Q10 columns, and the table has no Q11 or Q12 columns.
            ' After them come NumMod_III and then Q13c1 and Q13c2. Because position and name do
            ' not line up here, these columns have to be found by name.
            dcQ10c1 = New DataColumn("Q10c1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ10c1)

            dcQ10c2 = New DataColumn("Q10c2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ10c2)

            ' NumMod_III, like every NumMod_ column, is Int16, so each count is limited to 32767
            ' and is DBNull until it is set.
            dcNumMod_III = New DataColumn("NumMod_III", GetType(System.Int16), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcNumMod_III)

            dcQ13c1 = New DataColumn("Q13c1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ13c1)

            dcQ13c2 = New DataColumn("Q13c2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ13c2)

            ' Q9NumRate comes after Q9Imposta and before Q9RataAnn, while Q14NumRate comes before
            ' the Q14 amount itself. Code that copies the Q9 layout onto Q14 by relative position
            ' therefore pairs the wrong columns. Matching by name suffix keeps the pairs aligned.
            dcQ14NumRate = New DataColumn("Q14NumRate", GetType(System.Int16), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ14NumRate)

            ' Q14 is a single Int64 amount followed by the same four instalment sets as Q9, II to
            ' V. Twelve Decimal columns run from Q14IIRata to Q14VRataTot in Rata, RataInt,
            ' RataTot order. Unlike Q9, Q14 has no RataAnn column between the amount and its first
            ' set.
            dcQ14 = New DataColumn("Q14", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ14)

            dcQ14IIRata = New DataColumn("Q14IIRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ14IIRata)

            dcQ14IIRataInt = New DataColumn("Q14IIRataInt", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ14IIRataInt)

            dcQ14IIRataTot = New DataColumn("Q14IIRataTot", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ14IIRataTot)

            dcQ14IIIRata = New DataColumn("Q14IIIRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ14IIIRata)

            dcQ14IIIRataInt = New DataColumn("Q14IIIRataInt", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ14IIIRataInt)

            dcQ14IIIRataTot = New DataColumn("Q14IIIRataTot", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ14IIIRataTot)

            dcQ14IVRata = New DataColumn("Q14IVRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ14IVRata)

            dcQ14IVRataInt = New DataColumn("Q14IVRataInt", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ14IVRataInt)

            dcQ14IVRataTot = New DataColumn("Q14IVRataTot", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ14IVRataTot)

            dcQ14VRata = New DataColumn("Q14VRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ14VRata)

            dcQ14VRataInt = New DataColumn("Q14VRataInt", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ14VRataInt)

            dcQ14VRataTot = New DataColumn("Q14VRataTot", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ14VRataTot)

            ' Q15 has seven Int64 columns, c1 to c7, and Q17 has the same seven. Q16 starts at c3
            ' and runs to c7, so Columns("Q16c1") and Columns("Q16c2") return Nothing. A loop that
            ' builds names from 1 to 7 for each group must test for Nothing before using the
            ' result.
            dcQ15c1 = New DataColumn("Q15c1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ15c1)

            dcQ15c2 = New DataColumn("Q15c2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ15c2)

            dcQ15c3 = New DataColumn("Q15c3", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ15c3)

            dcQ15c4 = New DataColumn("Q15c4", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ15c4)

            dcQ15c5 = New DataColumn("Q15c5", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ15c5)

            dcQ15c6 = New DataColumn("Q15c6", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ15c6)

            dcQ15c7 = New DataColumn("Q15c7", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ15c7)

            dcQ16c3 = New DataColumn("Q16c3", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ16c3)

            dcQ16c4 = New DataColumn("Q16c4", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ16c4)

            dcQ16c5 = New DataColumn("Q16c5", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ16c5)

            dcQ16c6 = New DataColumn("Q16c6", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ16c6)

            dcQ16c7 = New DataColumn("Q16c7", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ16c7)

            dcQ17c1 = New DataColumn("Q17c1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ17c1)

            dcQ17c2 = New DataColumn("Q17c2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ17c2)

            dcQ17c3 = New DataColumn("Q17c3", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ17c3)

            dcQ17c4 = New DataColumn("Q17c4", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ17c4)

            dcQ17c5 = New DataColumn("Q17c5", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ17c5)

            dcQ17c6 = New DataColumn("Q17c6", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ17c6)

            dcQ17c7 = New DataColumn("Q17c7", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ17c7)

            ' Q18 has only c1 to c5 as numbered columns, so Columns("Q18c6") returns Nothing.
            ' After c5 come four named Int64 columns: ImpSost, ImpSostPrec, RiallIAS and
            ' RiallIAS_Prec.
            dcQ18c1 = New DataColumn("Q18c1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ18c1)

            dcQ18c2 = New DataColumn("Q18c2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ18c2)

            dcQ18c3 = New DataColumn("Q18c3", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ18c3)

            dcQ18c4 = New DataColumn("Q18c4", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ18c4)

            dcQ18c5 = New DataColumn("Q18c5", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ18c5)

            dcQ18ImpSost = New DataColumn("Q18ImpSost", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ18ImpSost)

            ' Q18ImpSostPrec pairs with Q18ImpSost, and Q18RiallIAS_Prec with Q18RiallIAS, only by
            ' name; the table keeps no link between them. The two pairs spell the suffix
            ' differently, Prec and _Prec. Code that builds the second name from the first must
            ' use each spelling as it stands.
            dcQ18ImpSostPrec = New DataColumn("Q18ImpSostPrec", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ18ImpSostPrec)

            dcQ18RiallIAS = New DataColumn("Q18RiallIAS", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ18RiallIAS)

            dcQ18RiallIAS_Prec = New DataColumn("Q18RiallIAS_Prec", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ18RiallIAS_Prec)

            ' Q19 has only two instalment sets, II and III, six Decimal columns in all, against
            ' four sets for Q9 and Q14. Columns("Q19IVRata") therefore returns Nothing. Q19IAS
            ' follows the III set directly, and Q24 and Q52 also stop at III.
            dcQ19 = New DataColumn("Q19", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ19)

            dcQ19IIRata = New DataColumn("Q19IIRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ19IIRata)

            dcQ19IIRataInt = New DataColumn("Q19IIRataInt", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ19IIRataInt)

            dcQ19IIRataTot = New DataColumn("Q19IIRataTot", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ19IIRataTot)

            dcQ19IIIRata = New DataColumn("Q19IIIRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ19IIIRata)

            dcQ19IIIRataInt = New DataColumn("Q19IIIRataInt", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ19IIIRataInt)

            dcQ19IIIRataTot = New DataColumn("Q19IIIRataTot", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ19IIIRataTot)

            ' Q19IAS is Decimal, while Q19 before bridator instalments is Int64, so code that copies
            ' the Q19 group must not assume one type for all of it.
            dcQ19IAS = New DataColumn("Q19IAS", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ19IAS)

            dcQ20Imponibile = New DataColumn("Q20Imponibile", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ20Imponibile)

            dcQ20Imposta = New DataColumn("Q20Imposta", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ20Imposta)

            dcQ21c1 = New DataColumn("Q21c1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ21c1)

            dcQ21c2 = New DataColumn("Q21c2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ21c2)

            dcQ21c3 = New DataColumn("Q21c3", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ21c3)

            dcQ21c4 = New DataColumn("Q21c4", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ21c4)

            dcQ21c5 = New DataColumn("Q21c5", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ21c5)

            ' Q21 above has c1 to c5, but Q22 has c1, c2, c3 and c5, with no c4. Counted by
            ' position, the fourth Q22 column is Q22c5, and Columns("Q22c4") returns Nothing.
            dcQ22c1 = New DataColumn("Q22c1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ22c1)

            dcQ22c2 = New DataColumn("Q22c2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ22c2)

            dcQ22c3 = New DataColumn("Q22c3", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ22c3)

            dcQ22c5 = New DataColumn("Q22c5", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ22c5)

            dcQ23 = New DataColumn("Q23", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ23)

            ' Q24 has the same shape as Q19: an Int64 amount followed by the II and III instalment
            ' sets, six Decimal columns in all. Q23 before it is a single Int64 column with no
            ' instalments.
            dcQ24 = New DataColumn("Q24", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ24)

            dcQ24IIRata = New DataColumn("Q24IIRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ24IIRata)

            dcQ24IIRataInt = New DataColumn("Q24IIRataInt", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ24IIRataInt)

            dcQ24IIRataTot = New DataColumn("Q24IIRataTot", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ24IIRataTot)

            dcQ24IIIRata = New DataColumn("Q24IIIRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ24IIIRata)

            dcQ24IIIRataInt = New DataColumn("Q24IIIRataInt", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ24IIIRataInt)

            dcQ24IIIRataTot = New DataColumn("Q24IIIRataTot", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ24IIIRataTot)

            dcQ25c1 = New DataColumn("Q25c1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ25c1)

            dcQ25c2 = New DataColumn("Q25c2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ25c2)

            dcQ25c3 = New DataColumn("Q25c3", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ25c3)

            dcQ25c4 = New DataColumn("Q25c4", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ25c4)

            dcQ25c5 = New DataColumn("Q25c5", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ25c5)

            dcQ25c6 = New DataColumn("Q25c6", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ25c6)

            dcNumMod_VIB = New DataColumn("NumMod_VIB", GetType(System.Int16), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcNumMod_VIB)

            dcTotImpVI_Ires = New DataColumn("TotImpVI_Ires", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcTotImpVI_Ires)

            dcTotImpVI_Irap = New DataColumn("TotImpVI_Irap", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcTotImpVI_Irap)

            dcQ28SaldoIres = New DataColumn("Q28SaldoIres", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ28SaldoIres)

            dcQ28ImpIres = New DataColumn("Q28ImpIres", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ28ImpIres)

            ' Q28c3 is Decimal in a run of Int64 columns, so code that loops over these columns
            ' must not cast every value to Long.
            dcQ28c3 = New DataColumn("Q28c3", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ28c3)

            dcQ28c4 = New DataColumn("Q28c4", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ28c4)

            dcQ28SaldoIrap = New DataColumn("Q28SaldoIrap", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ28SaldoIrap)

            ' Q28AliqIrap and Q28AliqMaggIrap are Decimal and keep fractional values, while the
            ' amount columns next to them are Int64.
            dcQ28AliqIrap = New DataColumn("Q28AliqIrap", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ28AliqIrap)

            ' In Visual Basic, multiplying a Long by a Decimal gives a Decimal. A Decimal result
            ' cannot keep its fractional part in this Int64 column. For example, 1001 times 3.9
            ' gives 3903.9, and the .9 cannot be kept here, so any rounding has to be settled by
            ' the code that writes the value.
            dcQ28ImpIrap = New DataColumn("Q28ImpIrap", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ28ImpIrap)

            dcQ28AliqMaggIrap = New DataColumn("Q28AliqMaggIrap", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ28AliqMaggIrap)

            dcQ28ImpMaggIrap = New DataColumn("Q28ImpMaggIrap", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ28ImpMaggIrap)

            ' Q28Tot is stored, not computed. After any other Q28 column changes, Q28Tot keeps bridator
            ' old value until it is set again.
            dcQ28Tot = New DataColumn("Q28Tot", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ28Tot)

            ' Q33, Q34, Q37 and Q42 each have exactly two Int64 columns, c1 and c2. Q35 is a
            ' single column with no suffix.
            dcQ33c1 = New DataColumn("Q33c1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ33c1)

            dcQ33c2 = New DataColumn("Q33c2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ33c2)

            dcQ34c1 = New DataColumn("Q34c1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ34c1)

            dcQ34c2 = New DataColumn("Q34c2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ34c2)

            dcQ35 = New DataColumn("Q35", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ35)

            dcNumMod_Q36 = New DataColumn("NumMod_Q36", GetType(System.Int16), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcNumMod_Q36)

            ' Conf holds a single character, and longer values are rejected in the same way as
            ' FLAG.
            dcConf = New DataColumn("Conf", GetType(System.String), _
                                            Nothing, System.Data.MappingType.Element)

            dcConf.MaxLength = 1
            Me.Columns.Add(dcConf)

            dcQ37c1 = New DataColumn("Q37c1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ37c1)

            dcQ37c2 = New DataColumn("Q37c2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ37c2)

            dcNumMod_Q38 = New DataColumn("NumMod_Q38", GetType(System.Int16), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcNumMod_Q38)

            ' Q38Tot follows NumMod_Q38 directly. The count is Int16 and the total is Int64, and
            ' the table places no rule linking the two values.
            dcQ38Tot = New DataColumn("Q38Tot", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ38Tot)

            dcNumMod_AltE = New DataColumn("NumMod_AltE", GetType(System.Int16), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcNumMod_AltE)

            dcQ42c1 = New DataColumn("Q42c1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ42c1)

            dcQ42c2 = New DataColumn("Q42c2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ42c2)

            ' Q48 and Q49 share a block in the same order: EccPrecMan, RV66, EccPrec and EccF24 as
            ' Int64, then IAccdovuto, IAccver, IIAccdovuto and IIAccver as Decimal. Code that
            ' copies one block onto the other by suffix must switch between Long and Decimal at
            ' the same point in both.
            dcQ48EccPrecMan = New DataColumn("Q48EccPrecMan", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ48EccPrecMan)

            dcQ48RV66 = New DataColumn("Q48RV66", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ48RV66)

            dcQ48EccPrec = New DataColumn("Q48EccPrec", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ48EccPrec)

            dcQ48EccF24 = New DataColumn("Q48EccF24", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ48EccF24)

            ' A Decimal keeps the scale it was given. 1234.50 and 1234.5 compare equal, but
            ' ToString returns "1234.50" for the first and "1234.5" for the second. Text built
            ' from these four columns can therefore differ even when the values match.
            dcQ48IAccdovuto = New DataColumn("Q48IAccdovuto", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ48IAccdovuto)

            dcQ48IAccver = New DataColumn("Q48IAccver", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ48IAccver)

            dcQ48IIAccdovuto = New DataColumn("Q48IIAccdovuto", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ48IIAccdovuto)

            dcQ48IIAccver = New DataColumn("Q48IIAccver", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ48IIAccver)

            dcQ48Acc = New DataColumn("Q48Acc", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ48Acc)

            dcQ48ImpCre = New DataColumn("Q48ImpCre", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ48ImpCre)

            ' Q49Redd and Q49Imposta come before the shared block and have no Q48 counterpart. As
            ' a result, the Q49 block starts two columns later within its group than the Q48 block
            ' does.
            dcQ49Redd = New DataColumn("Q49Redd", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ49Redd)

            dcQ49Imposta = New DataColumn("Q49Imposta", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ49Imposta)

            dcQ49EccPrecMan = New DataColumn("Q49EccPrecMan", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ49EccPrecMan)

            dcQ49RV66 = New DataColumn("Q49RV66", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ49RV66)

            dcQ49EccPrec = New DataColumn("Q49EccPrec", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ49EccPrec)

            dcQ49EccF24 = New DataColumn("Q49EccF24", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ49EccF24)

            dcQ49IAccdovuto = New DataColumn("Q49IAccdovuto", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ49IAccdovuto)

            dcQ49IAccver = New DataColumn("Q49IAccver", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ49IAccver)

            dcQ49IIAccdovuto = New DataColumn("Q49IIAccdovuto", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ49IIAccdovuto)

            dcQ49IIAccver = New DataColumn("Q49IIAccver", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ49IIAccver)

            ' The Q48 group ends with Q48Acc and Q48ImpCre, while Q49 ends with Q49Acconto,
            ' Q49ImpDeb and Q49ImpCre. The names differ for the first of these, and Q48 has no
            ' ImpDeb column.
            dcQ49Acconto = New DataColumn("Q49Acconto", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ49Acconto)

            dcQ49ImpDeb = New DataColumn("Q49ImpDeb", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ49ImpDeb)

            dcQ49ImpCre = New DataColumn("Q49ImpCre", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ49ImpCre)

            ' Q50 has c1 to c3, Q51 has only c2 and c3, and Q52 has only c3 and c4. None of the
            ' three can be walked with names built from c1 upward unless each lookup is checked
            ' for Nothing.
            dcQ50c1 = New DataColumn("Q50c1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ50c1)

            dcQ50c2 = New DataColumn("Q50c2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ50c2)

            dcQ50c3 = New DataColumn("Q50c3", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ50c3)

            dcQ51c2 = New DataColumn("Q51c2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ51c2)

            dcQ51c3 = New DataColumn("Q51c3", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ51c3)

            ' After Q52c3 and Q52c4 come the II and III instalment sets. Unlike Q14, Q19 and Q24,
            ' Q52 has no column named just Q52 holding a single amount before its sets.
            dcQ52c3 = New DataColumn("Q52c3", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ52c3)

            dcQ52c4 = New DataColumn("Q52c4", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ52c4)

            dcQ52IIRata = New DataColumn("Q52IIRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ52IIRata)

            dcQ52IIRataInt = New DataColumn("Q52IIRataInt", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ52IIRataInt)

            dcQ52IIRataTot = New DataColumn("Q52IIRataTot", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ52IIRataTot)

            dcQ52IIIRata = New DataColumn("Q52IIIRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ52IIIRata)

            dcQ52IIIRataInt = New DataColumn("Q52IIIRataInt", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ52IIIRataInt)

            dcQ52IIIRataTot = New DataColumn("Q52IIIRataTot", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ52IIIRataTot)

            dcQ53c1 = New DataColumn("Q53c1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ53c1)

            dcQ53c2 = New DataColumn("Q53c2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ53c2)

            ' Q53NoComp sits between Q53c2 and Q53c3, so by position Q53c3 is the fourth Q53
            ' column, not the third. A reader that maps Q53 columns by position must allow for
            ' this.
            dcQ53NoComp = New DataColumn("Q53NoComp", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ53NoComp)

            dcQ53c3 = New DataColumn("Q53c3", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ53c3)

            ' The Q58 and Q60 groups each start with a NumMod_ count and an Imposta amount. Six
            ' instalment columns follow, three plain and three with the _2 suffix.
            dcNumMod_Q58 = New DataColumn("NumMod_Q58", GetType(System.Int16), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcNumMod_Q58)

            dcQ58_Imposta = New DataColumn("Q58_Imposta", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ58_Imposta)

            ' Q58_RataI is Int64, while Q58_RataII and Q58_RataIII are Decimal, so only the later
            ' instalments can carry a fractional part. The _2 columns below repeat the same three
            ' columns with the same types.
            dcQ58_RataI = New DataColumn("Q58_RataI", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ58_RataI)

            dcQ58_RataII = New DataColumn("Q58_RataII", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ58_RataII)

            dcQ58_RataIII = New DataColumn("Q58_RataIII", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ58_RataIII)

            ' The _2 columns form a second, separate set for Q58. Nothing in the table copies or
            ' compares values between Q58_RataI and Q58_RataI_2, or between the other pairs.
            dcQ58_RataI_2 = New DataColumn("Q58_RataI_2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ58_RataI_2)

            dcQ58_RataII_2 = New DataColumn("Q58_RataII_2", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ58_RataII_2)

            dcQ58_RataIII_2 = New DataColumn("Q58_RataIII_2", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ58_RataIII_2)

            dcNumMod_Q60 = New DataColumn("NumMod_Q60", GetType(System.Int16), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcNumMod_Q60)

            dcQ60_Imposta = New DataColumn("Q60_Imposta", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ60_Imposta)

            ' Q60 repeats the Q58 columns one for one, with the same types and the same _2 set.
            dcQ60_RataI = New DataColumn("Q60_RataI", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ60_RataI)

            dcQ60_RataII = New DataColumn("Q60_RataII", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ60_RataII)

            dcQ60_RataIII = New DataColumn("Q60_RataIII", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ60_RataIII)

            dcQ60_RataI_2 = New DataColumn("Q60_RataI_2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ60_RataI_2)

            dcQ60_RataII_2 = New DataColumn("Q60_RataII_2", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ60_RataII_2)

            dcQ60_RataIII_2 = New DataColumn("Q60_RataIII_2", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ60_RataIII_2)

            dcNumMod_XIX = New DataColumn("NumMod_XIX", GetType(System.Int16), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcNumMod_XIX)

            dcQ69ImpCod1 = New DataColumn("Q69ImpCod1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ69ImpCod1)

            ' ProventiNoleggio and ImpostaNoleggio have no Q prefix, like PlusvCaf, TotPlusv and
            ' the other unprefixed amounts near the top. Code that selects amount columns by a
            ' leading "Q" in the name leaves all of these out.
            dcProventiNoleggio = New DataColumn("ProventiNoleggio", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcProventiNoleggio)

            dcImpostaNoleggio = New DataColumn("ImpostaNoleggio", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcImpostaNoleggio)

            ' Q86 to Q91 are six pairs of Int64 columns, Imponibile then Imposta, with no count or
            ' instalments. Q92 and Q93 follow, each with a count and six instalments.
            dcQ86Imponibile = New DataColumn("Q86Imponibile", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ86Imponibile)

            dcQ86Imposta = New DataColumn("Q86Imposta", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ86Imposta)

            dcQ87Imponibile = New DataColumn("Q87Imponibile", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ87Imponibile)

            dcQ87Imposta = New DataColumn("Q87Imposta", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ87Imposta)

            dcQ88Imponibile = New DataColumn("Q88Imponibile", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ88Imponibile)

            dcQ88Imposta = New DataColumn("Q88Imposta", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ88Imposta)

            dcQ89Imponibile = New DataColumn("Q89Imponibile", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ89Imponibile)

            dcQ89Imposta = New DataColumn("Q89Imposta", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ89Imposta)

            dcQ90Imponibile = New DataColumn("Q90Imponibile", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ90Imponibile)

            dcQ90Imposta = New DataColumn("Q90Imposta", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ90Imposta)

            dcQ91Imponibile = New DataColumn("Q91Imponibile", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ91Imponibile)

            dcQ91Imposta = New DataColumn("Q91Imposta", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ91Imposta)

            ' After Q92Imponibile, Q92NumRata follows directly, so Columns("Q92Imposta") returns
            ' Nothing. Q93 has Q93Imposta between Q93Imponibile and Q93NumRata, which makes the
            ' Q93 group one column longer than Q92.
            dcQ92Imponibile = New DataColumn("Q92Imponibile", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ92Imponibile)

            ' Q92NumRata is Int16 and Q92IRata is Int64, while Q92IIRata through Q92VIRata are
            ' Decimal. There is room for six instalments, and nothing here checks that the filled
            ' ones match Q92NumRata. Q93 below follows the same layout.
            dcQ92NumRata = New DataColumn("Q92NumRata", GetType(System.Int16), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ92NumRata)

            dcQ92IRata = New DataColumn("Q92IRata", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ92IRata)

            dcQ92IIRata = New DataColumn("Q92IIRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ92IIRata)

            dcQ92IIIRata = New DataColumn("Q92IIIRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ92IIIRata)

            dcQ92IVRata = New DataColumn("Q92IVRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ92IVRata)

            dcQ92VRata = New DataColumn("Q92VRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ92VRata)

            dcQ92VIRata = New DataColumn("Q92VIRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ92VIRata)

            dcQ93Imponibile = New DataColumn("Q93Imponibile", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ93Imponibile)

            dcQ93Imposta = New DataColumn("Q93Imposta", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ93Imposta)

            dcQ93NumRata = New DataColumn("Q93NumRata", GetType(System.Int16), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ93NumRata)

            dcQ93IRata = New DataColumn("Q93IRata", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ93IRata)

            dcQ93IIRata = New DataColumn("Q93IIRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ93IIRata)

            dcQ93IIIRata = New DataColumn("Q93IIIRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ93IIIRata)

            dcQ93IVRata = New DataColumn("Q93IVRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ93IVRata)

            dcQ93VRata = New DataColumn("Q93VRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ93VRata)

            dcQ93VIRata = New DataColumn("Q93VIRata", GetType(System.Decimal), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ93VIRata)

            ' Q94 and Q95 each have three Int64 columns in the same order: ValNor, CosFis, Differ.
            ' While that order holds, each group's Differ column is two ordinals after its ValNor.
            dcQ94ValNor = New DataColumn("Q94ValNor", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ94ValNor)

            dcQ94CosFis = New DataColumn("Q94CosFis", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ94CosFis)

            ' Q94Differ is not an expression column, so it is not recalculated when Q94ValNor or
            ' Q94CosFis change. The same holds for Q95Differ.
            dcQ94Differ = New DataColumn("Q94Differ", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ94Differ)

            dcQ95ValNor = New DataColumn("Q95ValNor", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ95ValNor)

            dcQ95CosFis = New DataColumn("Q95CosFis", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ95CosFis)

            dcQ95Differ = New DataColumn("Q95Differ", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ95Differ)

            ' The Q96 group is Impon, SocNoOp and ImpSos, while Q97 has only Impon and ImpSos.
            ' Columns("Q97SocNoOp") therefore returns Nothing, and the ImpSos columns sit at
            ' different offsets in the two groups.
            dcQ96Impon = New DataColumn("Q96Impon", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ96Impon)

            dcQ96SocNoOp = New DataColumn("Q96SocNoOp", GetType(System.String), _
                                            Nothing, System.Data.MappingType.Element)

            ' Q96SocNoOp is the only string column among the Q96 amounts and accepts one character
            ' at most.
            dcQ96SocNoOp.MaxLength = 1
            Me.Columns.Add(dcQ96SocNoOp)

            dcQ96ImpSos = New DataColumn("Q96ImpSos", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ96ImpSos)

            dcQ97Impon = New DataColumn("Q97Impon", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ97Impon)

            dcQ97ImpSos = New DataColumn("Q97ImpSos", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ97ImpSos)

            dcNumMod_XXV = New DataColumn("NumMod_XXV", GetType(System.Int16), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcNumMod_XXV)

            dcQ101c1 = New DataColumn("Q101c1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ101c1)

            dcQ101c2 = New DataColumn("Q101c2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ101c2)

            dcQ105c1 = New DataColumn("Q105c1", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ105c1)

            dcQ105c2 = New DataColumn("Q105c2", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ105c2)

            dcQ105c3 = New DataColumn("Q105c3", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ105c3)

            dcQ105c4 = New DataColumn("Q105c4", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ105c4)

            ' Q106PatrNetto and Q106ContrIRES are the last data columns before the Sys_ columns.
            ' Q105 before them has c1 to c4, Q101 has c1 and c2, and the table has no Q102 to Q104
            ' columns.
            dcQ106PatrNetto = New DataColumn("Q106PatrNetto", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ106PatrNetto)

            dcQ106ContrIRES = New DataColumn("Q106ContrIRES", GetType(System.Int64), _
                                            Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(dcQ106ContrIRES)

            ' Sys_NumArc, Sys_Identity and Sys_NumDic come last. A data column added above them
            ' shifts their ordinals and their place in written XML.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), _
                                            Nothing, System.Data.MappingType.Element)

            ' Sys_NumArc is the third column of the unique key at the end of this method. It is
            ' declared nullable here, but it becomes non-nullable once that key is added, so it
            ' must be set before a row is added.
            dcSys_NumArc.MaxLength = 3
            ' ChiavePadre and ChiaveCustom sit at ordinals 4 and 5, but Sys_NumArc comes after
            ' every data column. The key order used by Rows.Find (ChiavePadre, ChiaveCustom,
            ' Sys_NumArc) therefore does not match column order. Values passed to Find must follow
            ' the key order.
            Me.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), _
                                            Nothing, System.Data.MappingType.Element)

            ' With AutoIncrement, seed 1 and step 1, rows added without a value get 1, 2, 3 and so
            ' on. The counter belongs to this column of this table instance, and clearing the rows
            ' does not reset it. AllowDBNull False is satisfied by the generated value, so callers
            ' need not set it. Sys_Identity is not part of the unique key, so bridator number never
            ' makes two rows with the same key distinct.
            dcSys_Identity.AllowDBNull = False
            ' Sys_Identity has no unique constraint of its own and is not part of the key. The
            ' table therefore does not itself reject two rows that hold the same Sys_Identity
            ' number.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity is Int32, so its generated values can reach at most 2,147,483,647. Its
            ' AllowDBNull is set to False before the column joins the table, so no existing row is
            ' checked at this point.
            Me.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), _
                                            Nothing, System.Data.MappingType.Element)

            ' Sys_NumDic has no default value and no auto-increment, so a new row starts with
            ' DBNull here. Adding a row before this column is set raises NoNullAllowedException,
            ' so every caller that builds rows must fill it first.
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is the last column, Columns(Columns.Count - 1), only as long as nothing
            ' is added after it. Its values are boxed Integer, so after an IsNull check DirectCast
            ' to Integer or CLng works, while DirectCast to Long raises InvalidCastException.
            Me.Columns.Add(dcSys_NumDic)

            ' Passing True makes this constraint the table's primary key, so ChiavePadre,
            ' ChiaveCustom and Sys_NumArc become non-nullable and Rows.Find expects their values
            ' in that order. A second row whose three values all match an existing row raises
            ' ConstraintException. For example, ChiavePadre "0001" with ChiaveCustom "001" and
            ' Sys_NumArc "001" can be added only once. Rows that differ in any one of the three
            ' are all accepted. The constraint must be added after the three columns are in
            ' Me.Columns, because a constraint on a column that does not belong to the table is
            ' rejected. While CaseSensitive is False on the table or bridator DataSet, string keys that
            ' differ only in letter case count as duplicates. The check runs only while
            ' EnforceConstraints is True on the DataSet. With it off, duplicates are accepted, and
            ' a ConstraintException is raised when it is turned back on. The name Uqc760_023 must
            ' stay unique within Me.Constraints, or the Add raises DuplicateNameException.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_023", _
                    New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

#End Region

    End Class

End Class
