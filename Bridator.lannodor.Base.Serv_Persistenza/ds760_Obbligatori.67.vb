Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_032DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the full column schema of this table in one pass and ends with the key
        ''' constraint. Column ordinals follow the order of the Columns.Add calls. Moving, inserting
        ''' or removing a block here renumbers every later column for anything that reads by index
        ''' or maps by position. Each name may appear only once: calling this a second time on the
        ''' same instance, or reusing a name, throws DuplicateNameException at the first repeated
        ''' Add. Every column is built with a Nothing expression, so none is computed. Totals and
        ''' other derived amounts are plain stored values that change only when code writes them.
        ''' MappingType.Element on every column makes each value a child element, not an attribute,
        ''' when the table is written as XML.
        ''' </summary>
        Private Sub InitClass()
            ' Like every column here except Sys_Identity, Sys_NumDic and the three key columns,
            ' FLAG allows nulls. It starts as DBNull in a new row, not as an empty string.
            ' Converting the raw value with CStr, CLng or a cast throws until a value has been
            ' set.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            ' MaxLength only applies to string columns. Assigning a longer string raises an
            ' ArgumentException instead of truncating, so "AB" cannot be stored in FLAG. The limit
            ' is also written into the table's XML schema.
            dcFLAG.MaxLength = 1
            ' Counting the columns this method adds from 0, FLAG takes ordinal 0, so row(0) and
            ' row("FLAG") reach the same cell. Every ordinal named in these comments counts this
            ' way and assumes Columns was empty on entry. If it already held columns, each ordinal
            ' rises by that many. The method adds 776 columns, so the last one, ImpSost23_Q97, is
            ' ordinal 775, and a row's ItemArray has 776 elements in this order.
            Columns.Add(Me.dcFLAG)

            ' DatVar holds at most 6 characters. It is a plain string column, so nothing at this
            ' level checks that the content is numeric or forms a valid date.
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            ' The cap counts characters of any kind, so six fit and a seventh is refused. An empty
            ' string is a stored value, different from DBNull: row.IsNull("DatVar") returns False
            ' for "" and True only while the cell is DBNull.
            dcDatVar.MaxLength = 6
            ' DatVar is ordinal 1. Nothing ties it to OraVar at ordinal 2, so either can hold text
            ' while the other stays DBNull.
            Columns.Add(Me.dcDatVar)

            ' OraVar holds at most 4 characters. Comparing or sorting these values is text
            ' comparison: "0930" sorts before "1000", but "930" sorts after it.
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            ' The column stores exactly the characters it is given, so "930" and "0930" stay two
            ' different values in equality tests, in filters and in sorts. Nothing pads or trims
            ' them to the four-character width.
            dcOraVar.MaxLength = 4
            Columns.Add(Me.dcOraVar)

            ' FlagEdit, ordinal 3, is a one-character flag separate from FLAG at ordinal 0.
            ' Columns(name) tries an exact match first and then a case-insensitive one, so
            ' Columns("flagedit") still finds this column.
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            ' With MaxLength 1 the only values FlagEdit can hold are DBNull, the empty string and
            ' a single character. An Integer such as 10 is turned into the two-character text "10"
            ' first and is then refused.
            dcFlagEdit.MaxLength = 1
            ' Each block builds a fresh DataColumn because a column object can belong to only one
            ' table at a time. Passing the same instance to another table's Columns.Add throws
            ' ArgumentException. The dc field and Columns share one object, so a property set
            ' through dcFlagEdit shows in Columns("FlagEdit") too.
            Columns.Add(Me.dcFlagEdit)

            ' First key column, at most 4 characters. It becomes non-nullable only through the
            ' primary key set at the end of this method, not here.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
            ' A key part longer than four characters fails the MaxLength check as soon as it is
            ' assigned, before any uniqueness test runs. An over-long ChiavePadre therefore raises
            ' ArgumentException, not ConstraintException.
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only an extended property. ADO.NET stores it on the column and
            ' writes it into a generated XML schema, but enforces nothing from it. Uniqueness and
            ' the non-null rule for the key come from the constraint at the end of this method.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre is ordinal 4 and ChiaveCustom ordinal 5, but the third key column,
            ' Sys_NumArc, is ordinal 767. The key columns do not form a contiguous range and
            ' cannot be read as one slice of ItemArray.
            Columns.Add(Me.dcChiavePadre)

            ' Second key column, at most 3 characters. Together with the other two, the full key
            ' is at most 4 + 3 + 3 = 10 characters of text.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            ' Each key part is capped on its own. A five-character ChiavePadre is refused even
            ' when ChiaveCustom is short, because the limits never pool into one shared total.
            dcChiaveCustom.MaxLength = 3
            ' Only ChiavePadre and ChiaveCustom get the "PK" entry. Sys_NumArc is listed in the
            ' key constraint but is added without it. Code that collects key columns by reading
            ' this extended property finds two columns, not the three the constraint uses.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            ' ChiaveCustom is ordinal 5, next to ChiavePadre, so the first two key parts sit side
            ' by side while the third is near the end of the row.
            Columns.Add(Me.dcChiaveCustom)

            ' ForzaDati, ordinal 6, is the last one-character flag of the opening block. The next
            ' columns of this kind, from StartUp onward, appear only from ordinal 607.
            dcForzaDati = New DataColumn("ForzaDati", GetType(String), Nothing, MappingType.Element)
            ' Every string block sets MaxLength before Columns.Add. Raising the limit later is
            ' accepted. Lowering it below the length of text already stored in any row throws, so
            ' a tighter cap needs the data shortened first.
            dcForzaDati.MaxLength = 1
            Columns.Add(Me.dcForzaDati)

            ' Calc_X is Int16 and accepts -32768 to 32767. A value such as 40000 fails conversion
            ' and raises an exception on assignment rather than wrapping around.
            dcCalc_X = New DataColumn("Calc_X", GetType(Short), Nothing, MappingType.Element)
            ' Calc_X is ordinal 7. Values pass through IConvertible before storage. Assigning True
            ' stores 1, not the -1 that CShort(True) gives in Visual Basic, and the string "12"
            ' stores 12. A non-numeric string such as "x" is refused with an exception.
            Columns.Add(Me.dcCalc_X)

            ' PerIniAlt is a string of at most 6 characters, not a date column, so no date
            ' validation happens here.
            dcPerIniAlt = New DataColumn("PerIniAlt", GetType(String), Nothing, MappingType.Element)
            ' PerIniAlt, ordinal 8, has the same six-character cap as DatVar at ordinal 1. A value
            ' that fits one fits the other, but each keeps its own text and neither follows the
            ' other when changed.
            dcPerIniAlt.MaxLength = 6
            Columns.Add(Me.dcPerIniAlt)

            ' From here the amount columns are Int64. They store whole numbers only, up to
            ' 9,223,372,036,854,775,807, and a fractional value written to them is converted to a
            ' whole number, so the fraction is lost. The Decimal block that starts at TotCreF24
            ' keeps fractions.
            dcIrpeg_Deb = New DataColumn("Irpeg_Deb", GetType(Long), Nothing, MappingType.Element)
            ' Irpeg_Deb is ordinal 9. A Decimal or Double written to an Int64 column goes through
            ' Convert's rounding, which sends halves to the even neighbour: 10.5 is stored as 10,
            ' 11.5 as 12 and 1234.56 as 1235. Reading it back gives a Long, so the change goes
            ' unnoticed unless compared with the source.
            Columns.Add(Me.dcIrpeg_Deb)

            ' Irpeg_DaZFU and Irpeg_AltreEcc exist only in the Irpeg group. Code that treats all
            ' groups alike must handle them separately.
            dcIrpeg_DaZFU = New DataColumn("Irpeg_DaZFU", GetType(Long), Nothing, MappingType.Element)
            ' Irpeg_DaZFU is ordinal 10 and Irpeg_AltreEcc ordinal 11, both between Irpeg_Deb and
            ' Irpeg_Cred. In Irpeg, Cred therefore sits three places after Deb, while in K it sits
            ' one place after.
            Columns.Add(Me.dcIrpeg_DaZFU)

            ' Irpeg_AltreEcc is a column of its own. Writing to Irpeg_Ecc at ordinal 15 leaves it
            ' as it was, and the reverse.
            dcIrpeg_AltreEcc = New DataColumn("Irpeg_AltreEcc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIrpeg_AltreEcc)

            ' Irpeg spans ordinals 9 to 16 in this run: Deb 9, DaZFU 10, AltreEcc 11, Cred 12,
            ' Rimb 13, Comp 14, Ecc 15, CredTra 16. Its ninth column, Irpeg_DI, is added at
            ' ordinal 687.
            dcIrpeg_Cred = New DataColumn("Irpeg_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIrpeg_Cred)

            ' Irpeg_Rimb at 13 and Irpeg_Comp at 14 keep the Rimb-then-Comp order that every group
            ' with both columns uses in this method.
            dcIrpeg_Rimb = New DataColumn("Irpeg_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIrpeg_Rimb)

            dcIrpeg_Comp = New DataColumn("Irpeg_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIrpeg_Comp)

            dcIrpeg_Ecc = New DataColumn("Irpeg_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIrpeg_Ecc)

            ' Irpeg_CredTra ends the run at 16, and K_Deb follows at 17. A loop over Irpeg by
            ' ordinal must stop at 16 and fetch Irpeg_DI on its own.
            dcIrpeg_CredTra = New DataColumn("Irpeg_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIrpeg_CredTra)

            ' The K group has Deb, Cred, Rimb, Comp, Ecc and CredTra. Bridator seventh column, K_DaRK,
            ' is added much further down.
            dcK_Deb = New DataColumn("K_Deb", GetType(Long), Nothing, MappingType.Element)
            ' The K group spans ordinals 17 to 22: Deb 17, Cred 18, Rimb 19, Comp 20, Ecc 21,
            ' CredTra 22. K_DaRK, its seventh column, is ordinal 698.
            Columns.Add(Me.dcK_Deb)

            ' K keeps Cred directly after Deb, like Irpeg once its two extra columns are set
            ' aside. Many later groups, among them all those from Q2S to Q10S, have no Cred, so
            ' one suffix list cannot serve K and those groups alike.
            dcK_Cred = New DataColumn("K_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcK_Cred)

            dcK_Rimb = New DataColumn("K_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcK_Rimb)

            dcK_Comp = New DataColumn("K_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcK_Comp)

            dcK_Ecc = New DataColumn("K_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcK_Ecc)

            dcK_CredTra = New DataColumn("K_CredTra", GetType(Long), Nothing, MappingType.Element)
            ' K_CredTra is ordinal 22, the last K column in this run. Summing K by ordinal from 17
            ' to 22 leaves out K_DaRK.
            Columns.Add(Me.dcK_CredTra)

            ' The Q group stops at three columns, Q_Deb, Q_Rimb and Q_Ecc, with no Comp, Cred or
            ' CredTra. Looking up an absent name such as "Q_Comp" through Columns(name) returns
            ' Nothing rather than throwing.
            dcQ_Deb = New DataColumn("Q_Deb", GetType(Long), Nothing, MappingType.Element)
            ' Q_Deb, Q_Rimb and Q_Ecc take ordinals 23, 24 and 25.
            Columns.Add(Me.dcQ_Deb)

            dcQ_Rimb = New DataColumn("Q_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ_Rimb)

            dcQ_Ecc = New DataColumn("Q_Ecc", GetType(Long), Nothing, MappingType.Element)
            ' Because Q has no Comp, Q_Deb plus 3 is ordinal 26, which is Q2S_Deb, not an Ecc
            ' column. Offsets learned from a five-column group must not be applied to Q.
            Columns.Add(Me.dcQ_Ecc)

            ' From Q2S on, most groups follow the five-column order Deb, Rimb, Comp, Ecc, CredTra.
            ' The exceptions are marked where they occur. A loop that builds names from a fixed
            ' suffix list must test each lookup for Nothing.
            dcQ2S_Deb = New DataColumn("Q2S_Deb", GetType(Long), Nothing, MappingType.Element)
            ' Q2S spans 26 to 30. Inside any five-column group the offsets are fixed: Deb +0, Rimb
            ' +1, Comp +2, Ecc +3, CredTra +4. So Q2S_Ecc is 26 + 3 = 29.
            Columns.Add(Me.dcQ2S_Deb)

            dcQ2S_Rimb = New DataColumn("Q2S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ2S_Rimb)

            dcQ2S_Comp = New DataColumn("Q2S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ2S_Comp)

            dcQ2S_Ecc = New DataColumn("Q2S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ2S_Ecc)

            dcQ2S_CredTra = New DataColumn("Q2S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ2S_CredTra)

            ' Q3S spans 31 to 35. It is a separate group from Q3BS, which follows at 36, and from
            ' the four-column Q3E group, which starts at 232.
            dcQ3S_Deb = New DataColumn("Q3S_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ3S_Deb)

            dcQ3S_Rimb = New DataColumn("Q3S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ3S_Rimb)

            dcQ3S_Comp = New DataColumn("Q3S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ3S_Comp)

            dcQ3S_Ecc = New DataColumn("Q3S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ3S_Ecc)

            dcQ3S_CredTra = New DataColumn("Q3S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ3S_CredTra)

            ' Q3BS spans 36 to 40. Its name differs from Q3S only by the B, and each group has its
            ' own five columns, so a write to Q3S_Deb never touches Q3BS_Deb.
            dcQ3BS_Deb = New DataColumn("Q3BS_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ3BS_Deb)

            dcQ3BS_Rimb = New DataColumn("Q3BS_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ3BS_Rimb)

            dcQ3BS_Comp = New DataColumn("Q3BS_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ3BS_Comp)

            dcQ3BS_Ecc = New DataColumn("Q3BS_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ3BS_Ecc)

            dcQ3BS_CredTra = New DataColumn("Q3BS_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ3BS_CredTra)

            ' Q4AS spans 41 to 45 and Q4BS 46 to 50. The four-column Q4E group, which has no
            ' CredTra, starts at 236.
            dcQ4AS_Deb = New DataColumn("Q4AS_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ4AS_Deb)

            dcQ4AS_Rimb = New DataColumn("Q4AS_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ4AS_Rimb)

            dcQ4AS_Comp = New DataColumn("Q4AS_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ4AS_Comp)

            dcQ4AS_Ecc = New DataColumn("Q4AS_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ4AS_Ecc)

            dcQ4AS_CredTra = New DataColumn("Q4AS_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ4AS_CredTra)

            ' Q4BS_Deb is 41 + 5 = 46. The next five-column group always starts five places after
            ' the previous one's Deb, as long as no longer group lies between them.
            dcQ4BS_Deb = New DataColumn("Q4BS_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ4BS_Deb)

            dcQ4BS_Rimb = New DataColumn("Q4BS_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ4BS_Rimb)

            dcQ4BS_Comp = New DataColumn("Q4BS_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ4BS_Comp)

            dcQ4BS_Ecc = New DataColumn("Q4BS_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ4BS_Ecc)

            dcQ4BS_CredTra = New DataColumn("Q4BS_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ4BS_CredTra)

            ' Q5S spans 51 to 55.
            dcQ5S_Deb = New DataColumn("Q5S_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ5S_Deb)

            dcQ5S_Rimb = New DataColumn("Q5S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ5S_Rimb)

            dcQ5S_Comp = New DataColumn("Q5S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ5S_Comp)

            dcQ5S_Ecc = New DataColumn("Q5S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ5S_Ecc)

            dcQ5S_CredTra = New DataColumn("Q5S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ5S_CredTra)

            ' Q6AS spans 56 to 60. Q6BS, which comes next, puts a subgroup part into each name, as
            ' in Q6BS_Att_S_Deb. A rule that joins a group prefix and a suffix with one underscore
            ' cannot produce those names.
            dcQ6AS_Deb = New DataColumn("Q6AS_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6AS_Deb)

            dcQ6AS_Rimb = New DataColumn("Q6AS_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6AS_Rimb)

            dcQ6AS_Comp = New DataColumn("Q6AS_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6AS_Comp)

            dcQ6AS_Ecc = New DataColumn("Q6AS_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6AS_Ecc)

            dcQ6AS_CredTra = New DataColumn("Q6AS_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6AS_CredTra)

            ' Q6BS is split into three subgroups, Att_S, Cre_S and Alt_S, each with the full
            ' five-column order. Q6BS alone therefore spans fifteen consecutive columns.
            dcQ6BS_Att_S_Deb = New DataColumn("Q6BS_Att_S_Deb", GetType(Long), Nothing, MappingType.Element)
            ' Q6BS_Att_S spans 61 to 65.
            Columns.Add(Me.dcQ6BS_Att_S_Deb)

            dcQ6BS_Att_S_Rimb = New DataColumn("Q6BS_Att_S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6BS_Att_S_Rimb)

            dcQ6BS_Att_S_Comp = New DataColumn("Q6BS_Att_S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6BS_Att_S_Comp)

            dcQ6BS_Att_S_Ecc = New DataColumn("Q6BS_Att_S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6BS_Att_S_Ecc)

            dcQ6BS_Att_S_CredTra = New DataColumn("Q6BS_Att_S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6BS_Att_S_CredTra)

            ' Q6BS_Cre_S spans 66 to 70. Cre is part of the subgroup name, not a suffix.
            ' EndsWith("_Cred") finds no column here, while Contains("Cred") matches
            ' Q6BS_Cre_S_CredTra.
            dcQ6BS_Cre_S_Deb = New DataColumn("Q6BS_Cre_S_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6BS_Cre_S_Deb)

            dcQ6BS_Cre_S_Rimb = New DataColumn("Q6BS_Cre_S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6BS_Cre_S_Rimb)

            dcQ6BS_Cre_S_Comp = New DataColumn("Q6BS_Cre_S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6BS_Cre_S_Comp)

            dcQ6BS_Cre_S_Ecc = New DataColumn("Q6BS_Cre_S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6BS_Cre_S_Ecc)

            dcQ6BS_Cre_S_CredTra = New DataColumn("Q6BS_Cre_S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6BS_Cre_S_CredTra)

            ' Q6BS_Alt_S spans 71 to 75. Q6BS_Alt_S_CredTra at 75 ends the fifteen-column Q6BS
            ' run.
            dcQ6BS_Alt_S_Deb = New DataColumn("Q6BS_Alt_S_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6BS_Alt_S_Deb)

            dcQ6BS_Alt_S_Rimb = New DataColumn("Q6BS_Alt_S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6BS_Alt_S_Rimb)

            dcQ6BS_Alt_S_Comp = New DataColumn("Q6BS_Alt_S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6BS_Alt_S_Comp)

            dcQ6BS_Alt_S_Ecc = New DataColumn("Q6BS_Alt_S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6BS_Alt_S_Ecc)

            dcQ6BS_Alt_S_CredTra = New DataColumn("Q6BS_Alt_S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ6BS_Alt_S_CredTra)

            ' Q9S spans 76 to 80. No Q7S or Q8S group is added anywhere in this method. ImpSosQ8,
            ' at 342, is a single Decimal column.
            dcQ9S_Deb = New DataColumn("Q9S_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ9S_Deb)

            dcQ9S_Rimb = New DataColumn("Q9S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ9S_Rimb)

            dcQ9S_Comp = New DataColumn("Q9S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ9S_Comp)

            dcQ9S_Ecc = New DataColumn("Q9S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ9S_Ecc)

            dcQ9S_CredTra = New DataColumn("Q9S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ9S_CredTra)

            ' Q10S spans 81 to 85, and Q10S_DiCuiRQ42 follows at 86.
            dcQ10S_Deb = New DataColumn("Q10S_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ10S_Deb)

            dcQ10S_Rimb = New DataColumn("Q10S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ10S_Rimb)

            dcQ10S_Comp = New DataColumn("Q10S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ10S_Comp)

            dcQ10S_Ecc = New DataColumn("Q10S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ10S_Ecc)

            dcQ10S_CredTra = New DataColumn("Q10S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ10S_CredTra)

            ' Q10S has a sixth column after bridator CredTra. Q11S therefore starts one ordinal later
            ' than a count of five per group would give.
            dcQ10S_DiCuiRQ42 = New DataColumn("Q10S_DiCuiRQ42", GetType(Long), Nothing, MappingType.Element)
            ' Q10S_DiCuiRQ42 is Int64 and belongs to the Q10S run. ImpSosQ42 at 355 is an
            ' unrelated Decimal column, and nothing in the table keeps the two equal.
            Columns.Add(Me.dcQ10S_DiCuiRQ42)

            ' Q11S adds Cred between Deb and Rimb, six columns in all.
            dcQ11S_Deb = New DataColumn("Q11S_Deb", GetType(Long), Nothing, MappingType.Element)
            ' Q11S spans 87 to 92: Deb 87, Cred 88, Rimb 89, Comp 90, Ecc 91, CredTra 92. With
            ' Cred inserted, Q11S_Ecc sits at Deb + 4, not Deb + 3.
            Columns.Add(Me.dcQ11S_Deb)

            dcQ11S_Cred = New DataColumn("Q11S_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ11S_Cred)

            dcQ11S_Rimb = New DataColumn("Q11S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ11S_Rimb)

            dcQ11S_Comp = New DataColumn("Q11S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ11S_Comp)

            dcQ11S_Ecc = New DataColumn("Q11S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ11S_Ecc)

            dcQ11S_CredTra = New DataColumn("Q11S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ11S_CredTra)

            ' Q11AS has seven columns: Cred after Deb, and ImpDebito between Ecc and CredTra.
            ' Q11AS_DI is added much later, after K_DaRK.
            dcQ11AS_Deb = New DataColumn("Q11AS_Deb", GetType(Long), Nothing, MappingType.Element)
            ' Q11AS spans 93 to 99, and its DI column is far away at ordinal 700.
            Columns.Add(Me.dcQ11AS_Deb)

            dcQ11AS_Cred = New DataColumn("Q11AS_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ11AS_Cred)

            dcQ11AS_Rimb = New DataColumn("Q11AS_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ11AS_Rimb)

            dcQ11AS_Comp = New DataColumn("Q11AS_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ11AS_Comp)

            dcQ11AS_Ecc = New DataColumn("Q11AS_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ11AS_Ecc)

            dcQ11AS_ImpDebito = New DataColumn("Q11AS_ImpDebito", GetType(Long), Nothing, MappingType.Element)
            ' With ImpDebito at 98, Q11AS_CredTra lands at 99, which is Deb + 6. In a five-column
            ' group CredTra is at Deb + 4.
            Columns.Add(Me.dcQ11AS_ImpDebito)

            dcQ11AS_CredTra = New DataColumn("Q11AS_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ11AS_CredTra)

            ' Q11BS has no Deb column and starts at Cred. Like Q11AS, it places ImpDebito before
            ' CredTra. Q11BS_DI is added later with the other DI columns.
            dcQ11BS_Cred = New DataColumn("Q11BS_Cred", GetType(Long), Nothing, MappingType.Element)
            ' Q11BS spans 100 to 105. With no Deb it starts at Cred, so Q11BS_Rimb is the group's
            ' first column + 1. In Q11AS, Rimb is the first column + 2.
            Columns.Add(Me.dcQ11BS_Cred)

            dcQ11BS_Rimb = New DataColumn("Q11BS_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ11BS_Rimb)

            dcQ11BS_Comp = New DataColumn("Q11BS_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ11BS_Comp)

            dcQ11BS_Ecc = New DataColumn("Q11BS_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ11BS_Ecc)

            dcQ11BS_ImpDebito = New DataColumn("Q11BS_ImpDebito", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ11BS_ImpDebito)

            dcQ11BS_CredTra = New DataColumn("Q11BS_CredTra", GetType(Long), Nothing, MappingType.Element)
            ' Q11BS_CredTra at 105 ends the run, and Q11BS_DI is ordinal 690.
            Columns.Add(Me.dcQ11BS_CredTra)

            ' Q12S has the Q11AS layout: Deb, Cred, Rimb, Comp, Ecc, ImpDebito, CredTra. Q12S_DI
            ' is added later.
            dcQ12S_Deb = New DataColumn("Q12S_Deb", GetType(Long), Nothing, MappingType.Element)
            ' Q12S spans 106 to 112, and Q12S_DI is ordinal 691.
            Columns.Add(Me.dcQ12S_Deb)

            dcQ12S_Cred = New DataColumn("Q12S_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ12S_Cred)

            dcQ12S_Rimb = New DataColumn("Q12S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ12S_Rimb)

            dcQ12S_Comp = New DataColumn("Q12S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ12S_Comp)

            dcQ12S_Ecc = New DataColumn("Q12S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ12S_Ecc)

            ' Q12S_ImpDebito is ordinal 111, one place before Q12S_CredTra at 112. Q11AS has the
            ' same pattern, with ImpDebito at 98 and CredTra at 99.
            dcQ12S_ImpDebito = New DataColumn("Q12S_ImpDebito", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ12S_ImpDebito)

            dcQ12S_CredTra = New DataColumn("Q12S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ12S_CredTra)

            ' Q13S spans 113 to 117.
            dcQ13S_Deb = New DataColumn("Q13S_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ13S_Deb)

            dcQ13S_Rimb = New DataColumn("Q13S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ13S_Rimb)

            dcQ13S_Comp = New DataColumn("Q13S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ13S_Comp)

            dcQ13S_Ecc = New DataColumn("Q13S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ13S_Ecc)

            dcQ13S_CredTra = New DataColumn("Q13S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ13S_CredTra)

            ' Q14S spans 118 to 122. ImpSosQ14 at 344 and the ImpSos19 to ImpSos23 columns with
            ' Q14 in their names are Decimal columns of their own, not part of this Int64 group.
            dcQ14S_Deb = New DataColumn("Q14S_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ14S_Deb)

            dcQ14S_Rimb = New DataColumn("Q14S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ14S_Rimb)

            dcQ14S_Comp = New DataColumn("Q14S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ14S_Comp)

            dcQ14S_Ecc = New DataColumn("Q14S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ14S_Ecc)

            dcQ14S_CredTra = New DataColumn("Q14S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ14S_CredTra)

            ' Q17AS spans 123 to 127 and Q17BS 128 to 132. No Q16S group is added in this method.
            dcQ17AS_Deb = New DataColumn("Q17AS_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ17AS_Deb)

            dcQ17AS_Rimb = New DataColumn("Q17AS_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ17AS_Rimb)

            dcQ17AS_Comp = New DataColumn("Q17AS_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ17AS_Comp)

            dcQ17AS_Ecc = New DataColumn("Q17AS_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ17AS_Ecc)

            dcQ17AS_CredTra = New DataColumn("Q17AS_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ17AS_CredTra)

            ' Q17BS_Deb is 123 + 5 = 128, so Q17AS and Q17BS sit back to back with no gap.
            dcQ17BS_Deb = New DataColumn("Q17BS_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ17BS_Deb)

            dcQ17BS_Rimb = New DataColumn("Q17BS_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ17BS_Rimb)

            dcQ17BS_Comp = New DataColumn("Q17BS_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ17BS_Comp)

            dcQ17BS_Ecc = New DataColumn("Q17BS_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ17BS_Ecc)

            dcQ17BS_CredTra = New DataColumn("Q17BS_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ17BS_CredTra)

            ' Q18S repeats the seven-column Q12S layout, and Q18S_DI is added later.
            dcQ18S_Deb = New DataColumn("Q18S_Deb", GetType(Long), Nothing, MappingType.Element)
            ' Q18S spans 133 to 139, with ImpDebito at 138 and CredTra at 139. Q18S_DI is ordinal
            ' 692.
            Columns.Add(Me.dcQ18S_Deb)

            dcQ18S_Cred = New DataColumn("Q18S_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ18S_Cred)

            dcQ18S_Rimb = New DataColumn("Q18S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ18S_Rimb)

            dcQ18S_Comp = New DataColumn("Q18S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ18S_Comp)

            dcQ18S_Ecc = New DataColumn("Q18S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ18S_Ecc)

            dcQ18S_ImpDebito = New DataColumn("Q18S_ImpDebito", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ18S_ImpDebito)

            dcQ18S_CredTra = New DataColumn("Q18S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ18S_CredTra)

            ' Q19S has only Deb, Rimb and Ecc. There is no Q19S_Comp or Q19S_CredTra, unlike the
            ' groups on either side.
            dcQ19S_Deb = New DataColumn("Q19S_Deb", GetType(Long), Nothing, MappingType.Element)
            ' Q19S takes 140 to 142. ImpSosQ19 at 346 and ImpSosQ19_Ires at 347 are separate
            ' Decimal columns.
            Columns.Add(Me.dcQ19S_Deb)

            dcQ19S_Rimb = New DataColumn("Q19S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ19S_Rimb)

            dcQ19S_Ecc = New DataColumn("Q19S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ19S_Ecc)

            ' Q20S spans 143 to 147. The four-column Q20E group, without CredTra, is at 252 to
            ' 255.
            dcQ20S_Deb = New DataColumn("Q20S_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ20S_Deb)

            dcQ20S_Rimb = New DataColumn("Q20S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ20S_Rimb)

            dcQ20S_Comp = New DataColumn("Q20S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ20S_Comp)

            dcQ20S_Ecc = New DataColumn("Q20S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ20S_Ecc)

            dcQ20S_CredTra = New DataColumn("Q20S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ20S_CredTra)

            ' Q23S spans 148 to 152.
            dcQ23S_Deb = New DataColumn("Q23S_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23S_Deb)

            dcQ23S_Rimb = New DataColumn("Q23S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23S_Rimb)

            dcQ23S_Comp = New DataColumn("Q23S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23S_Comp)

            dcQ23S_Ecc = New DataColumn("Q23S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23S_Ecc)

            dcQ23S_CredTra = New DataColumn("Q23S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23S_CredTra)

            ' Q23CS spans 153 to 157. Q23CE, at 260 to 263, is a different four-column group, so
            ' the S and E endings must be matched exactly.
            dcQ23CS_Deb = New DataColumn("Q23CS_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23CS_Deb)

            dcQ23CS_Rimb = New DataColumn("Q23CS_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23CS_Rimb)

            dcQ23CS_Comp = New DataColumn("Q23CS_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23CS_Comp)

            dcQ23CS_Ecc = New DataColumn("Q23CS_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23CS_Ecc)

            dcQ23CS_CredTra = New DataColumn("Q23CS_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23CS_CredTra)

            ' Q100S spans 158 to 162.
            dcQ100S_Deb = New DataColumn("Q100S_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ100S_Deb)

            dcQ100S_Rimb = New DataColumn("Q100S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ100S_Rimb)

            dcQ100S_Comp = New DataColumn("Q100S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ100S_Comp)

            dcQ100S_Ecc = New DataColumn("Q100S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ100S_Ecc)

            dcQ100S_CredTra = New DataColumn("Q100S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ100S_CredTra)

            ' Groups are not in numeric order: Q97S follows Q100S, and Q15S follows Q106S. Ordinal
            ' position says nothing about the number in a name.
            dcQ97S_Deb = New DataColumn("Q97S_Deb", GetType(Long), Nothing, MappingType.Element)
            ' Q97S spans 163 to 167.
            Columns.Add(Me.dcQ97S_Deb)

            dcQ97S_Rimb = New DataColumn("Q97S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ97S_Rimb)

            dcQ97S_Comp = New DataColumn("Q97S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ97S_Comp)

            dcQ97S_Ecc = New DataColumn("Q97S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ97S_Ecc)

            dcQ97S_CredTra = New DataColumn("Q97S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ97S_CredTra)

            ' Q105S spans 168 to 172.
            dcQ105S_Deb = New DataColumn("Q105S_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ105S_Deb)

            dcQ105S_Rimb = New DataColumn("Q105S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ105S_Rimb)

            dcQ105S_Comp = New DataColumn("Q105S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ105S_Comp)

            dcQ105S_Ecc = New DataColumn("Q105S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ105S_Ecc)

            dcQ105S_CredTra = New DataColumn("Q105S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ105S_CredTra)

            ' Q106S, Q15S and Q15RS have only Deb, Rimb and Ecc each, nine columns for the three
            ' groups.
            dcQ106S_Deb = New DataColumn("Q106S_Deb", GetType(Long), Nothing, MappingType.Element)
            ' Q106S takes 173 to 175.
            Columns.Add(Me.dcQ106S_Deb)

            dcQ106S_Rimb = New DataColumn("Q106S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ106S_Rimb)

            dcQ106S_Ecc = New DataColumn("Q106S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ106S_Ecc)

            ' Q15S takes 176 to 178. The four-column Q15E group, which does have Comp, is at 272
            ' to 275.
            dcQ15S_Deb = New DataColumn("Q15S_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ15S_Deb)

            dcQ15S_Rimb = New DataColumn("Q15S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ15S_Rimb)

            dcQ15S_Ecc = New DataColumn("Q15S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ15S_Ecc)

            ' Q15RS takes 179 to 181, the last of the Q-named groups ending in S in this run.
            dcQ15RS_Deb = New DataColumn("Q15RS_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ15RS_Deb)

            dcQ15RS_Rimb = New DataColumn("Q15RS_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ15RS_Rimb)

            dcQ15RS_Ecc = New DataColumn("Q15RS_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ15RS_Ecc)

            ' I1 spans 182 to 188: Deb 182, Cred 183, Rimb 184, Comp 185, Ecc 186, SaldoVersato
            ' 187, CredTra 188. I1_DI is ordinal 688.
            dcI1_Deb = New DataColumn("I1_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI1_Deb)

            dcI1_Cred = New DataColumn("I1_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI1_Cred)

            dcI1_Rimb = New DataColumn("I1_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI1_Rimb)

            dcI1_Comp = New DataColumn("I1_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI1_Comp)

            dcI1_Ecc = New DataColumn("I1_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI1_Ecc)

            dcI1_SaldoVersato = New DataColumn("I1_SaldoVersato", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI1_SaldoVersato)

            dcI1_CredTra = New DataColumn("I1_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI1_CredTra)

            ' I2 has neither Cred nor SaldoVersato, five columns in all.
            dcI2_Deb = New DataColumn("I2_Deb", GetType(Long), Nothing, MappingType.Element)
            ' I2 spans 189 to 193, and no I2_DI column is added anywhere in this method.
            Columns.Add(Me.dcI2_Deb)

            dcI2_Rimb = New DataColumn("I2_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI2_Rimb)

            dcI2_Comp = New DataColumn("I2_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI2_Comp)

            dcI2_Ecc = New DataColumn("I2_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI2_Ecc)

            dcI2_CredTra = New DataColumn("I2_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI2_CredTra)

            ' The M group has seven columns, with ImpDaVers between Ecc and CredTra.
            dcM_Deb = New DataColumn("M_Deb", GetType(Long), Nothing, MappingType.Element)
            ' M spans 194 to 200, with ImpDaVers at 199. M_DI is ordinal 689.
            Columns.Add(Me.dcM_Deb)

            dcM_Cred = New DataColumn("M_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM_Cred)

            dcM_Rimb = New DataColumn("M_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM_Rimb)

            dcM_Comp = New DataColumn("M_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM_Comp)

            dcM_Ecc = New DataColumn("M_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM_Ecc)

            dcM_ImpDaVers = New DataColumn("M_ImpDaVers", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM_ImpDaVers)

            dcM_CredTra = New DataColumn("M_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM_CredTra)

            ' M3S spans 201 to 205. It is distinct from M3, which comes later at 228 to 231 and
            ' has no CredTra.
            dcM3S_Deb = New DataColumn("M3S_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM3S_Deb)

            dcM3S_Rimb = New DataColumn("M3S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM3S_Rimb)

            dcM3S_Comp = New DataColumn("M3S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM3S_Comp)

            dcM3S_Ecc = New DataColumn("M3S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM3S_Ecc)

            dcM3S_CredTra = New DataColumn("M3S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM3S_CredTra)

            ' The T group follows the M layout, with ImpSostDov in the slot that ImpDaVers holds
            ' in M.
            dcT_Deb = New DataColumn("T_Deb", GetType(Long), Nothing, MappingType.Element)
            ' T spans 206 to 212, with ImpSostDov at 211. T_DI is ordinal 693.
            Columns.Add(Me.dcT_Deb)

            dcT_Cred = New DataColumn("T_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT_Cred)

            dcT_Rimb = New DataColumn("T_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT_Rimb)

            dcT_Comp = New DataColumn("T_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT_Comp)

            dcT_Ecc = New DataColumn("T_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT_Ecc)

            ' T_ImpSostDov is Int64 like the rest of T. ImpSosT at 378 is a different column, and
            ' a Decimal one.
            dcT_ImpSostDov = New DataColumn("T_ImpSostDov", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT_ImpSostDov)

            dcT_CredTra = New DataColumn("T_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT_CredTra)

            ' T2 has Deb, Cred, Rimb, Comp and Ecc but no CredTra. It is a different group from
            ' T2S further down.
            dcT2_Deb = New DataColumn("T2_Deb", GetType(Long), Nothing, MappingType.Element)
            ' T2 spans 213 to 217 and has no DI column. T2S and T2SB, at 292 to 305, are separate
            ' groups.
            Columns.Add(Me.dcT2_Deb)

            dcT2_Cred = New DataColumn("T2_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT2_Cred)

            dcT2_Rimb = New DataColumn("T2_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT2_Rimb)

            dcT2_Comp = New DataColumn("T2_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT2_Comp)

            dcT2_Ecc = New DataColumn("T2_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT2_Ecc)

            ' From here several groups have no CredTra. M1 and M3 have Deb, Rimb, Comp and Ecc
            ' only.
            dcM1_Deb = New DataColumn("M1_Deb", GetType(Long), Nothing, MappingType.Element)
            ' M1 spans 218 to 221.
            Columns.Add(Me.dcM1_Deb)

            dcM1_Rimb = New DataColumn("M1_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM1_Rimb)

            dcM1_Comp = New DataColumn("M1_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM1_Comp)

            dcM1_Ecc = New DataColumn("M1_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM1_Ecc)

            ' M2 spans 222 to 227: Deb 222, Cred 223, Rimb 224, Comp 225, ImpDaVers 226, Ecc 227.
            ' M2_DI is ordinal 694.
            dcM2_Deb = New DataColumn("M2_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM2_Deb)

            dcM2_Cred = New DataColumn("M2_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM2_Cred)

            dcM2_Rimb = New DataColumn("M2_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM2_Rimb)

            dcM2_Comp = New DataColumn("M2_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM2_Comp)

            ' In M2 ImpDaVers comes before Ecc, the reverse of the M group, so Ecc sits at a
            ' different relative position in M and M2.
            dcM2_ImpDaVers = New DataColumn("M2_ImpDaVers", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM2_ImpDaVers)

            dcM2_Ecc = New DataColumn("M2_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM2_Ecc)

            ' M3 spans 228 to 231.
            dcM3_Deb = New DataColumn("M3_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM3_Deb)

            dcM3_Rimb = New DataColumn("M3_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM3_Rimb)

            dcM3_Comp = New DataColumn("M3_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM3_Comp)

            dcM3_Ecc = New DataColumn("M3_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM3_Ecc)

            ' Q3E and Q4E have four columns each, Deb, Rimb, Comp and Ecc. None of the E-suffixed
            ' groups that follow has CredTra.
            dcQ3E_Deb = New DataColumn("Q3E_Deb", GetType(Long), Nothing, MappingType.Element)
            ' Q3E spans 232 to 235.
            Columns.Add(Me.dcQ3E_Deb)

            dcQ3E_Rimb = New DataColumn("Q3E_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ3E_Rimb)

            dcQ3E_Comp = New DataColumn("Q3E_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ3E_Comp)

            dcQ3E_Ecc = New DataColumn("Q3E_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ3E_Ecc)

            ' Q4E spans 236 to 239.
            dcQ4E_Deb = New DataColumn("Q4E_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ4E_Deb)

            dcQ4E_Rimb = New DataColumn("Q4E_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ4E_Rimb)

            dcQ4E_Comp = New DataColumn("Q4E_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ4E_Comp)

            dcQ4E_Ecc = New DataColumn("Q4E_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ4E_Ecc)

            ' Q12E spans 240 to 245: Deb 240, Cred 241, Rimb 242, Comp 243, ImpDebito 244, Ecc
            ' 245. Q12E_DI is ordinal 695.
            dcQ12E_Deb = New DataColumn("Q12E_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ12E_Deb)

            dcQ12E_Cred = New DataColumn("Q12E_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ12E_Cred)

            dcQ12E_Rimb = New DataColumn("Q12E_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ12E_Rimb)

            dcQ12E_Comp = New DataColumn("Q12E_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ12E_Comp)

            ' Q12E and Q18E put ImpDebito before Ecc, while Q11AS, Q12S and Q18S put it after Ecc.
            ' The same suffix sits at a different relative position in these groups.
            dcQ12E_ImpDebito = New DataColumn("Q12E_ImpDebito", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ12E_ImpDebito)

            dcQ12E_Ecc = New DataColumn("Q12E_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ12E_Ecc)

            ' Q18E spans 246 to 251 with the Q12E layout, so Ecc is Deb + 5 in both groups.
            ' Q18E_DI is ordinal 696.
            dcQ18E_Deb = New DataColumn("Q18E_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ18E_Deb)

            dcQ18E_Cred = New DataColumn("Q18E_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ18E_Cred)

            dcQ18E_Rimb = New DataColumn("Q18E_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ18E_Rimb)

            dcQ18E_Comp = New DataColumn("Q18E_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ18E_Comp)

            dcQ18E_ImpDebito = New DataColumn("Q18E_ImpDebito", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ18E_ImpDebito)

            dcQ18E_Ecc = New DataColumn("Q18E_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ18E_Ecc)

            ' Q20E spans 252 to 255.
            dcQ20E_Deb = New DataColumn("Q20E_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ20E_Deb)

            dcQ20E_Rimb = New DataColumn("Q20E_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ20E_Rimb)

            dcQ20E_Comp = New DataColumn("Q20E_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ20E_Comp)

            dcQ20E_Ecc = New DataColumn("Q20E_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ20E_Ecc)

            ' Q23E spans 256 to 259, and Q23CE follows at 260 to 263.
            dcQ23E_Deb = New DataColumn("Q23E_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23E_Deb)

            dcQ23E_Rimb = New DataColumn("Q23E_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23E_Rimb)

            dcQ23E_Comp = New DataColumn("Q23E_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23E_Comp)

            dcQ23E_Ecc = New DataColumn("Q23E_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23E_Ecc)

            dcQ23CE_Deb = New DataColumn("Q23CE_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23CE_Deb)

            dcQ23CE_Rimb = New DataColumn("Q23CE_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23CE_Rimb)

            dcQ23CE_Comp = New DataColumn("Q23CE_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23CE_Comp)

            dcQ23CE_Ecc = New DataColumn("Q23CE_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ23CE_Ecc)

            ' Q25OE spans 264 to 267, with Filler03 at 266.
            dcQ25OE_Deb = New DataColumn("Q25OE_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ25OE_Deb)

            dcQ25OE_Rimb = New DataColumn("Q25OE_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ25OE_Rimb)

            ' Filler03 takes the slot between Q25OE_Rimb and Q25OE_Ecc, where most groups have
            ' Comp. Removing it would move Q25OE_Ecc and every later column down one ordinal.
            dcFiller03 = New DataColumn("Filler03", GetType(Long), Nothing, MappingType.Element)
            ' Filler03 is an ordinary nullable Int64 column. It starts as DBNull and accepts
            ' whatever is written, so reading it promises no particular value.
            Columns.Add(Me.dcFiller03)

            dcQ25OE_Ecc = New DataColumn("Q25OE_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ25OE_Ecc)

            ' Q25RE spans 268 to 271, with Filler04 at 270. Q25RE_Ecc is therefore Deb + 3, just
            ' as Q25OE_Ecc is.
            dcQ25RE_Deb = New DataColumn("Q25RE_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ25RE_Deb)

            dcQ25RE_Rimb = New DataColumn("Q25RE_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ25RE_Rimb)

            ' Filler04 holds the same slot in Q25RE that Filler03 holds in Q25OE, and keeps the
            ' same Int64 type.
            dcFiller04 = New DataColumn("Filler04", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcFiller04)

            dcQ25RE_Ecc = New DataColumn("Q25RE_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ25RE_Ecc)

            ' Q15E spans 272 to 275.
            dcQ15E_Deb = New DataColumn("Q15E_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ15E_Deb)

            dcQ15E_Rimb = New DataColumn("Q15E_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ15E_Rimb)

            dcQ15E_Comp = New DataColumn("Q15E_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ15E_Comp)

            dcQ15E_Ecc = New DataColumn("Q15E_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ15E_Ecc)

            dcI_Deb = New DataColumn("I_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI_Deb)

            dcI_Cred = New DataColumn("I_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI_Cred)

            dcI_Rimb = New DataColumn("I_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI_Rimb)

            dcI_Comp = New DataColumn("I_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI_Comp)

            ' I_SaldoVersato is ordinal 280. I1_SaldoVersato at 187 is a different cell, and
            ' writing one never changes the other.
            dcI_SaldoVersato = New DataColumn("I_SaldoVersato", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI_SaldoVersato)

            dcI_Ecc = New DataColumn("I_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI_Ecc)

            ' IVAFEE and IVIEE have five columns each: Deb, Cred, Rimb, Comp, Ecc. Their DI and
            ' SaldoVersato columns are added much later.
            dcIVAFEE_Deb = New DataColumn("IVAFEE_Deb", GetType(Long), Nothing, MappingType.Element)
            ' IVAFEE spans 282 to 286. IVAFEE_DI is ordinal 737 and IVAFEE_SaldoVersato 738.
            Columns.Add(Me.dcIVAFEE_Deb)

            dcIVAFEE_Cred = New DataColumn("IVAFEE_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIVAFEE_Cred)

            dcIVAFEE_Rimb = New DataColumn("IVAFEE_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIVAFEE_Rimb)

            dcIVAFEE_Comp = New DataColumn("IVAFEE_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIVAFEE_Comp)

            dcIVAFEE_Ecc = New DataColumn("IVAFEE_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIVAFEE_Ecc)

            ' IVIEE spans 287 to 291. IVIEE_DI is 739 and IVIEE_SaldoVersato 740. SalIVIE, Ac1IVIE
            ' and Ac2IVIE at 705, 706 and 708 are Decimal columns outside this group.
            dcIVIEE_Deb = New DataColumn("IVIEE_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIVIEE_Deb)

            dcIVIEE_Cred = New DataColumn("IVIEE_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIVIEE_Cred)

            dcIVIEE_Rimb = New DataColumn("IVIEE_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIVIEE_Rimb)

            dcIVIEE_Comp = New DataColumn("IVIEE_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIVIEE_Comp)

            dcIVIEE_Ecc = New DataColumn("IVIEE_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIVIEE_Ecc)

            ' T2S has eight columns and breaks the usual order: CredTra comes before Cred,
            ' followed by DI and ImpDebito.
            dcT2S_Deb = New DataColumn("T2S_Deb", GetType(Long), Nothing, MappingType.Element)
            ' T2S spans 292 to 299: Deb 292, Rimb 293, Comp 294, Ecc 295, CredTra 296, Cred 297,
            ' DI 298, ImpDebito 299.
            Columns.Add(Me.dcT2S_Deb)

            dcT2S_Rimb = New DataColumn("T2S_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT2S_Rimb)

            dcT2S_Comp = New DataColumn("T2S_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT2S_Comp)

            dcT2S_Ecc = New DataColumn("T2S_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT2S_Ecc)

            dcT2S_CredTra = New DataColumn("T2S_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT2S_CredTra)

            dcT2S_Cred = New DataColumn("T2S_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT2S_Cred)

            ' T2S_DI is the only DI column added inside its own group's run. The other DI columns
            ' come at 687 to 697, at 700, and at 737 and 739.
            dcT2S_DI = New DataColumn("T2S_DI", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT2S_DI)

            dcT2S_ImpDebito = New DataColumn("T2S_ImpDebito", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT2S_ImpDebito)

            ' T2SB matches the first six T2S columns, with Cred again after CredTra, and has no DI
            ' or ImpDebito.
            dcT2SB_Deb = New DataColumn("T2SB_Deb", GetType(Long), Nothing, MappingType.Element)
            ' T2SB spans 300 to 305 and repeats the T2S offsets for its six columns, so Cred is
            ' Deb + 5 in both groups.
            Columns.Add(Me.dcT2SB_Deb)

            dcT2SB_Rimb = New DataColumn("T2SB_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT2SB_Rimb)

            dcT2SB_Comp = New DataColumn("T2SB_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT2SB_Comp)

            dcT2SB_Ecc = New DataColumn("T2SB_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT2SB_Ecc)

            dcT2SB_CredTra = New DataColumn("T2SB_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT2SB_CredTra)

            dcT2SB_Cred = New DataColumn("T2SB_Cred", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT2SB_Cred)

            ' T7 spans 306 to 310 and T8 311 to 315.
            dcT7_Deb = New DataColumn("T7_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT7_Deb)

            dcT7_Rimb = New DataColumn("T7_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT7_Rimb)

            dcT7_Comp = New DataColumn("T7_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT7_Comp)

            dcT7_Ecc = New DataColumn("T7_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT7_Ecc)

            dcT7_CredTra = New DataColumn("T7_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT7_CredTra)

            dcT8_Deb = New DataColumn("T8_Deb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT8_Deb)

            dcT8_Rimb = New DataColumn("T8_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT8_Rimb)

            dcT8_Comp = New DataColumn("T8_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT8_Comp)

            dcT8_Ecc = New DataColumn("T8_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT8_Ecc)

            dcT8_CredTra = New DataColumn("T8_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT8_CredTra)

            ' SezII_EccCre and SezII_Rimb are single values outside any group. SezIITotComp and
            ' NumRighi_SezII are added much later.
            dcSezII_EccCre = New DataColumn("SezII_EccCre", GetType(Long), Nothing, MappingType.Element)
            ' SezII_EccCre is ordinal 316 and SezII_Rimb 317. SezIITotComp is 685 and
            ' NumRighi_SezII 686.
            Columns.Add(Me.dcSezII_EccCre)

            dcSezII_Rimb = New DataColumn("SezII_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcSezII_Rimb)

            ' The UtiCre columns, the Dim flag columns and RipTributi are Int16 and take whole
            ' values from -32768 to 32767 only.
            dcUtiCreIrpeg = New DataColumn("UtiCreIrpeg", GetType(Short), Nothing, MappingType.Element)
            ' UtiCreIrpeg, UtiCreMaggIres, UtiCreAltri1 and UtiCreAltri3 take 318 to 321. There is
            ' no UtiCreAltri2 column, so a loop over numbered names must skip from 1 to 3.
            Columns.Add(Me.dcUtiCreIrpeg)

            dcUtiCreMaggIres = New DataColumn("UtiCreMaggIres", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcUtiCreMaggIres)

            dcUtiCreAltri1 = New DataColumn("UtiCreAltri1", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcUtiCreAltri1)

            dcUtiCreAltri3 = New DataColumn("UtiCreAltri3", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcUtiCreAltri3)

            dcCrTasSepUtiDimFlag = New DataColumn("CrTasSepUtiDimFlag", GetType(Short), Nothing, MappingType.Element)
            ' The four Dim flag columns take 322 to 325. Values read back as boxed Shorts, so
            ' DirectCast(row("CrTasSepUtiDimFlag"), Integer) throws InvalidCastException. CInt or
            ' CShort converts the value instead.
            Columns.Add(Me.dcCrTasSepUtiDimFlag)

            dcCrBancheUtiDimFlag = New DataColumn("CrBancheUtiDimFlag", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcCrBancheUtiDimFlag)

            dcCrAdIdroUtiDimFlag = New DataColumn("CrAdIdroUtiDimFlag", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcCrAdIdroUtiDimFlag)

            dcCrTaxEtiUtiDimFlag = New DataColumn("CrTaxEtiUtiDimFlag", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcCrTaxEtiUtiDimFlag)

            ' RipTributi is ordinal 326, the last Int16 of this block. TotCreF24 starts the
            ' Decimal run at 327.
            dcRipTributi = New DataColumn("RipTributi", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcRipTributi)

            ' From here most money columns are Decimal and hold values such as 1234.56 exactly.
            ' Copying one of them into an Int64 amount column above, such as I_Deb, loses the .56.
            dcTotCreF24 = New DataColumn("TotCreF24", GetType(Decimal), Nothing, MappingType.Element)
            ' TotCreF24 is ordinal 327. Decimal keeps 28 to 29 significant base-ten digits, so 0.1
            ' + 0.2 stores exactly 0.3. Results beyond its range raise OverflowException instead
            ' of losing precision.
            Columns.Add(Me.dcTotCreF24)

            dcTotCreIrap = New DataColumn("TotCreIrap", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotCreIrap)

            dcTotCreCNM = New DataColumn("TotCreCNM", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotCreCNM)

            dcTotCreComp = New DataColumn("TotCreComp", GetType(Decimal), Nothing, MappingType.Element)
            ' TotCreF24, TotCreIrap, TotCreCNM and TotCreComp take 327 to 330 as four independent
            ' values. None of them is summed from the others or from any Int64 group.
            Columns.Add(Me.dcTotCreComp)

            dcImpSosRidEsPrec = New DataColumn("ImpSosRidEsPrec", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosRidEsPrec)

            dcImpSosRidEsCorr = New DataColumn("ImpSosRidEsCorr", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosRidEsCorr)

            dcImpSosRidRate = New DataColumn("ImpSosRidRate", GetType(Decimal), Nothing, MappingType.Element)
            ' ImpSosRidEsPrec, ImpSosRidEsCorr and ImpSosRidRate take 331 to 333.
            Columns.Add(Me.dcImpSosRidRate)

            ' UtiDich is Int16 among Decimal neighbours. Code that copies this block column by
            ' column must not assume one type for all of it.
            dcUtiDich = New DataColumn("UtiDich", GetType(Short), Nothing, MappingType.Element)
            ' UtiDich is ordinal 334. DirectCast(row("UtiDich"), Decimal) throws
            ' InvalidCastException, because the stored value is a Short.
            Columns.Add(Me.dcUtiDich)

            ' SalIrpeg and SalIrap take 335 and 336. Matching columns with a P suffix start at 634
            ' and with a D suffix at 652. Writing one never updates its P or D counterpart.
            dcSalIrpeg = New DataColumn("SalIrpeg", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcSalIrpeg)

            dcSalIrap = New DataColumn("SalIrap", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcSalIrap)

            ' Ac1Irpeg and Ac1Irap take 337 and 338. The Ac2 counterparts are at 403 and 404.
            dcAc1Irpeg = New DataColumn("Ac1Irpeg", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc1Irpeg)

            dcAc1Irap = New DataColumn("Ac1Irap", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc1Irap)

            ' ImpSosAgr, EccVersTS and EccAgrRU take 339 to 341.
            dcImpSosAgr = New DataColumn("ImpSosAgr", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosAgr)

            dcEccVersTS = New DataColumn("EccVersTS", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcEccVersTS)

            dcEccAgrRU = New DataColumn("EccAgrRU", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcEccAgrRU)

            ' ImpSosQ8 is ordinal 342 and ImpSosQ9 343. Each is a Decimal column with no tie to
            ' the Int64 Q9S group at 76 to 80.
            dcImpSosQ8 = New DataColumn("ImpSosQ8", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ8)

            dcImpSosQ9 = New DataColumn("ImpSosQ9", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ9)

            dcImpSosQ14 = New DataColumn("ImpSosQ14", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ14)

            ' ImpSosIAS at 345 sits between ImpSosQ14 at 344 and ImpSosQ19 at 346, so a scan for
            ' names starting with ImpSosQ skips it.
            dcImpSosIAS = New DataColumn("ImpSosIAS", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosIAS)

            dcImpSosQ19 = New DataColumn("ImpSosQ19", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ19)

            ' ImpSosQ19_Ires, ordinal 347, is separate from ImpSosQ19 at 346, and neither is
            ' computed from the other.
            dcImpSosQ19_Ires = New DataColumn("ImpSosQ19_Ires", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ19_Ires)

            dcImpSosQ20 = New DataColumn("ImpSosQ20", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ20)

            dcImpSosQ24 = New DataColumn("ImpSosQ24", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ24)

            ' ImpSosQ25c4 and ImpSosQ25c6 take 350 and 351, with no c5 column between them.
            dcImpSosQ25c4 = New DataColumn("ImpSosQ25c4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ25c4)

            dcImpSosQ25c6 = New DataColumn("ImpSosQ25c6", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ25c6)

            dcImpSosQ28 = New DataColumn("ImpSosQ28", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ28)

            dcImpSosQ37 = New DataColumn("ImpSosQ37", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ37)

            dcImpSosQ38c2 = New DataColumn("ImpSosQ38c2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ38c2)

            dcImpSosQ42 = New DataColumn("ImpSosQ42", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ42)

            ' ImpSosQ49Saldo and ImpSosQ49IAcc take 356 and 357 as a pair. Ac2Q49, at 406, is a
            ' separate column.
            dcImpSosQ49Saldo = New DataColumn("ImpSosQ49Saldo", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ49Saldo)

            dcImpSosQ49IAcc = New DataColumn("ImpSosQ49IAcc", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ49IAcc)

            dcImpSosQ52 = New DataColumn("ImpSosQ52", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ52)

            dcImpSosQ53 = New DataColumn("ImpSosQ53", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ53)

            ' ImpSosQ58IRata is ordinal 360 and ImpSosQ60IRata 361. ImpSosQ58IIRata and
            ' ImpSosQ58IRata_2, at 727 and 728, are further columns, so the exact spelling decides
            ' which one is read.
            dcImpSosQ58IRata = New DataColumn("ImpSosQ58IRata", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ58IRata)

            dcImpSosQ60IRata = New DataColumn("ImpSosQ60IRata", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ60IRata)

            ' The ImpSosQ columns do not follow one numeric order. ImpSosQ69Cod1 at 362 comes
            ' before ImpSosQ62Saldo at 363 and ImpSosQ43Saldo at 364, and their IAcc partners
            ' follow much later at 375 and 376.
            dcImpSosQ69Cod1 = New DataColumn("ImpSosQ69Cod1", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ69Cod1)

            dcImpSosQ62Saldo = New DataColumn("ImpSosQ62Saldo", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ62Saldo)

            dcImpSosQ43Saldo = New DataColumn("ImpSosQ43Saldo", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ43Saldo)

            ' ImpSosNoleggio is ordinal 365.
            dcImpSosNoleggio = New DataColumn("ImpSosNoleggio", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosNoleggio)

            ' RiconosciQ92IRata and AffrancaQ93IRata take 366 and 367. They do not start with
            ' ImpSos, so a scan by that prefix misses them.
            dcRiconosciQ92IRata = New DataColumn("RiconosciQ92IRata", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcRiconosciQ92IRata)

            dcAffrancaQ93IRata = New DataColumn("AffrancaQ93IRata", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAffrancaQ93IRata)

            ' ImpSosQ96 and ImpSosQ97 take 368 and 369.
            dcImpSosQ96 = New DataColumn("ImpSosQ96", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ96)

            dcImpSosQ97 = New DataColumn("ImpSosQ97", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ97)

            ' ImpSosQ101c1 and ImpSosQ101c2 take 370 and 371, then ImpSosQ105 and ImpSosQ106 take
            ' 372 and 373.
            dcImpSosQ101c1 = New DataColumn("ImpSosQ101c1", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ101c1)

            dcImpSosQ101c2 = New DataColumn("ImpSosQ101c2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ101c2)

            dcImpSosQ105 = New DataColumn("ImpSosQ105", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ105)

            dcImpSosQ106 = New DataColumn("ImpSosQ106", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ106)

            ' ImpSosT10 at 374 is the first ImpSosT column. ImpSosT, ImpSosT29 and ImpSosT39
            ' follow at 378 to 380.
            dcImpSosT10 = New DataColumn("ImpSosT10", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosT10)

            ' ImpSosQ62IAcc at 375 and ImpSosQ43IAcc at 376 pair with the Saldo columns at 363 and
            ' 364 by name only. The table keeps no link between them.
            dcImpSosQ62IAcc = New DataColumn("ImpSosQ62IAcc", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ62IAcc)

            dcImpSosQ43IAcc = New DataColumn("ImpSosQ43IAcc", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ43IAcc)

            ' EccVersVS is ordinal 377, well away from EccVersTS at 340.
            dcEccVersVS = New DataColumn("EccVersVS", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcEccVersVS)

            dcImpSosT = New DataColumn("ImpSosT", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosT)

            dcImpSosT29 = New DataColumn("ImpSosT29", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosT29)

            dcImpSosT39 = New DataColumn("ImpSosT39", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosT39)

            ' ImpSosM, ImpSosM4, ImpSosM5 and ImpSosMSezII take 381 to 384.
            dcImpSosM = New DataColumn("ImpSosM", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosM)

            dcImpSosM4 = New DataColumn("ImpSosM4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosM4)

            dcImpSosM5 = New DataColumn("ImpSosM5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosM5)

            dcImpSosMSezII = New DataColumn("ImpSosMSezII", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosMSezII)

            ' Ac1QuadroM is 385 and TotAdegua 386. Ac2QuadroM, at 405, is separate.
            dcAc1QuadroM = New DataColumn("Ac1QuadroM", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc1QuadroM)

            dcTotAdegua = New DataColumn("TotAdegua", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotAdegua)

            ' IvaStudi_E, IvaStudi_F and IvaStudi_G take 387 to 389, and TotStudi is 390. After
            ' 10, 20 and 30 are written to the three, TotStudi keeps its earlier value, or DBNull,
            ' until code writes 60 to it.
            dcIvaStudi_E = New DataColumn("IvaStudi_E", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcIvaStudi_E)

            dcIvaStudi_F = New DataColumn("IvaStudi_F", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcIvaStudi_F)

            dcIvaStudi_G = New DataColumn("IvaStudi_G", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcIvaStudi_G)

            dcTotStudi = New DataColumn("TotStudi", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotStudi)

            ' DirCamPrinc, DirCamUniLoc and DirCamTot are three independent stored columns.
            ' Nothing in the table ties DirCamTot to the other two. It keeps whatever was last
            ' written to it until code writes it again.
            dcDirCamPrinc = New DataColumn("DirCamPrinc", GetType(Decimal), Nothing, MappingType.Element)
            ' The other DirCam columns, DirCamDovuto, DirCamVers, DirCamVersSede, DirCamAnnoRif
            ' and DirCamDovLoc, lie between 618 and 628, far from DirCamPrinc, DirCamUniLoc and
            ' DirCamTot at 391 to 393.
            Columns.Add(Me.dcDirCamPrinc)

            dcDirCamUniLoc = New DataColumn("DirCamUniLoc", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcDirCamUniLoc)

            dcDirCamTot = New DataColumn("DirCamTot", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcDirCamTot)

            ' ImpostaRM is 394 and ImpostaRM_IAcc 395.
            dcImpostaRM = New DataColumn("ImpostaRM", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpostaRM)

            dcImpostaRM_IAcc = New DataColumn("ImpostaRM_IAcc", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpostaRM_IAcc)

            ' The TotXRata columns take 396 to 398. TotXRata_AddIRes has a capital R, unlike
            ' Ac2AddIres at 408. Columns(name) falls back to a case-insensitive match, but a plain
            ' comparison of ColumnName strings does not.
            dcTotXRata_Ires = New DataColumn("TotXRata_Ires", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotXRata_Ires)

            dcTotXRata_Magg = New DataColumn("TotXRata_Magg", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotXRata_Magg)

            dcTotXRata_AddIRes = New DataColumn("TotXRata_AddIRes", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotXRata_AddIRes)

            ' ImpSos18_RT_3 is 399. The other RT columns are ImpSos19_RT_3 at 699, ImpSos20_RT_2
            ' and ImpSos20_RT_3 at 701 and 702, and ImpSos20_RT_2_2 and ImpSos20_RT_3_2 at 714 and
            ' 715.
            dcImpSos18_RT_3 = New DataColumn("ImpSos18_RT_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos18_RT_3)

            ' TotSal, TotCreDimI and TotVersI take 400 to 402. TotAccII, TotCreDimII, TotVersII
            ' and TotVers follow at 409 to 412. Each is a stored Decimal that nothing in the table
            ' recomputes.
            dcTotSal = New DataColumn("TotSal", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotSal)

            dcTotCreDimI = New DataColumn("TotCreDimI", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotCreDimI)

            dcTotVersI = New DataColumn("TotVersI", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotVersI)

            ' Ac2Irpeg, Ac2Irap, Ac2QuadroM, Ac2Q49, Ac2MaggIres and Ac2AddIres take 403 to 408.
            dcAc2Irpeg = New DataColumn("Ac2Irpeg", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2Irpeg)

            dcAc2Irap = New DataColumn("Ac2Irap", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2Irap)

            dcAc2QuadroM = New DataColumn("Ac2QuadroM", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2QuadroM)

            dcAc2Q49 = New DataColumn("Ac2Q49", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2Q49)

            dcAc2MaggIres = New DataColumn("Ac2MaggIres", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2MaggIres)

            dcAc2AddIres = New DataColumn("Ac2AddIres", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2AddIres)

            dcTotAccII = New DataColumn("TotAccII", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotAccII)

            dcTotCreDimII = New DataColumn("TotCreDimII", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotCreDimII)

            dcTotVersII = New DataColumn("TotVersII", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotVersII)

            ' TotVers is ordinal 412. TotVersP at 651 and TotVersD at 670 are independent of it.
            dcTotVers = New DataColumn("TotVers", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotVers)

            ' TipoCalcAcc is 413 and VerificaAcconti 414. Both are Int16 in the middle of the
            ' Decimal run, so a loop that reads this stretch as Decimal fails at these two.
            dcTipoCalcAcc = New DataColumn("TipoCalcAcc", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcTipoCalcAcc)

            dcVerificaAcconti = New DataColumn("VerificaAcconti", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcVerificaAcconti)

            ' The Old columns take 415 to 422 in a fixed pattern: for Ires and then Irap, Ac1 Dov,
            ' Ac1 Ver, Ac2 Dov, Ac2 Ver. So Ac2_IrapVerOld is 415 + 7 = 422.
            dcAc1_IresDovOld = New DataColumn("Ac1_IresDovOld", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc1_IresDovOld)

            dcAc1_IresVerOld = New DataColumn("Ac1_IresVerOld", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc1_IresVerOld)

            dcAc2_IresDovOld = New DataColumn("Ac2_IresDovOld", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2_IresDovOld)

            dcAc2_IresVerOld = New DataColumn("Ac2_IresVerOld", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2_IresVerOld)

            dcAc1_IrapDovOld = New DataColumn("Ac1_IrapDovOld", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc1_IrapDovOld)

            dcAc1_IrapVerOld = New DataColumn("Ac1_IrapVerOld", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc1_IrapVerOld)

            dcAc2_IrapDovOld = New DataColumn("Ac2_IrapDovOld", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2_IrapDovOld)

            dcAc2_IrapVerOld = New DataColumn("Ac2_IrapVerOld", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2_IrapVerOld)

            ' The Corr columns take 423 to 426, in the order Ac1_IresCorr, Ac2_IresCorr,
            ' Ac1_IrapCorr, Ac2_IrapCorr. There is no Dov or Ver split here, unlike the Old block.
            dcAc1_IresCorr = New DataColumn("Ac1_IresCorr", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc1_IresCorr)

            dcAc2_IresCorr = New DataColumn("Ac2_IresCorr", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2_IresCorr)

            dcAc1_IrapCorr = New DataColumn("Ac1_IrapCorr", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc1_IrapCorr)

            dcAc2_IrapCorr = New DataColumn("Ac2_IrapCorr", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2_IrapCorr)

            ' The instalment total columns come in suffix sets that differ from one number suffix
            ' to another. TR3VIRataTot has Com, Ban and Add for _18 and _19, while TR3VRataTot_20
            ' has Com, InF, SoF and Add. Build names only for columns that exist.
            dcTR3VIRataTot_18 = New DataColumn("TR3VIRataTot_18", GetType(Decimal), Nothing, MappingType.Element)
            ' TR3VIRataTot_18 and its Com, Ban and Add columns take 427 to 430.
            Columns.Add(Me.dcTR3VIRataTot_18)

            dcTR3VIRataTot_Com_18 = New DataColumn("TR3VIRataTot_Com_18", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VIRataTot_Com_18)

            dcTR3VIRataTot_Ban_18 = New DataColumn("TR3VIRataTot_Ban_18", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VIRataTot_Ban_18)

            dcTR3VIRataTot_Add_18 = New DataColumn("TR3VIRataTot_Add_18", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VIRataTot_Add_18)

            ' The ImpSos21 columns ending in _3 take 431 to 446.
            dcImpSos21_Q09_3 = New DataColumn("ImpSos21_Q09_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q09_3)

            dcImpSos21_Q14_3 = New DataColumn("ImpSos21_Q14_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q14_3)

            dcImpSos21_Q19_3 = New DataColumn("ImpSos21_Q19_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q19_3)

            ' ImpSos21_Q19_3Ires at 434 appends Ires with no underscore, unlike ImpSosQ19_Ires at
            ' 347. Names must be copied exactly.
            dcImpSos21_Q19_3Ires = New DataColumn("ImpSos21_Q19_3Ires", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q19_3Ires)

            dcImpSos21_Q24_3 = New DataColumn("ImpSos21_Q24_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q24_3)

            dcImpSos21_Q52_3 = New DataColumn("ImpSos21_Q52_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q52_3)

            dcImpSos21_Q58_3 = New DataColumn("ImpSos21_Q58_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q58_3)

            dcImpSos21_Q60_3 = New DataColumn("ImpSos21_Q60_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q60_3)

            dcImpSos21_Q61_3 = New DataColumn("ImpSos21_Q61_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q61_3)

            ' Two naming styles exist side by side: ImpSos21_Q92_3_Sup here and ImpSos21_Q92Sup_4
            ' further down. Names must be matched exactly as written.
            dcImpSos21_Q92_3_Sup = New DataColumn("ImpSos21_Q92_3_Sup", GetType(Decimal), Nothing, MappingType.Element)
            ' ImpSos21_Q92_3_Sup and ImpSos21_Q92_3_Inf take 440 and 441.
            Columns.Add(Me.dcImpSos21_Q92_3_Sup)

            dcImpSos21_Q92_3_Inf = New DataColumn("ImpSos21_Q92_3_Inf", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q92_3_Inf)

            dcImpSos21_Q102_3 = New DataColumn("ImpSos21_Q102_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q102_3)

            dcImpSos21_Q103_3 = New DataColumn("ImpSos21_Q103_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q103_3)

            dcImpSos21_Q110_3 = New DataColumn("ImpSos21_Q110_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q110_3)

            ' ImpSos21_MIII_3_Giu and ImpSos21_MIII_3_Nov take 445 and 446.
            dcImpSos21_MIII_3_Giu = New DataColumn("ImpSos21_MIII_3_Giu", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_MIII_3_Giu)

            dcImpSos21_MIII_3_Nov = New DataColumn("ImpSos21_MIII_3_Nov", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_MIII_3_Nov)

            ' TR3IIIRataTot for _21 adds a Soc column to the Com, Ban and Add set. The same set
            ' appears again for TR3IIRataTot_22 near the end of this method.
            dcTR3IIIRataTot_21 = New DataColumn("TR3IIIRataTot_21", GetType(Decimal), Nothing, MappingType.Element)
            ' TR3IIIRataTot_21 and its Com, Ban, Add and Soc columns take 447 to 451.
            Columns.Add(Me.dcTR3IIIRataTot_21)

            dcTR3IIIRataTot_Com_21 = New DataColumn("TR3IIIRataTot_Com_21", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIIRataTot_Com_21)

            dcTR3IIIRataTot_Ban_21 = New DataColumn("TR3IIIRataTot_Ban_21", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIIRataTot_Ban_21)

            dcTR3IIIRataTot_Add_21 = New DataColumn("TR3IIIRataTot_Add_21", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIIRataTot_Add_21)

            dcTR3IIIRataTot_Soc_21 = New DataColumn("TR3IIIRataTot_Soc_21", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIIRataTot_Soc_21)

            ' RT105IIIRata_21_Giu and RT105IIIRata_21_Nov take 452 and 453. For the _22 suffix
            ' only Nov columns exist: RT105IIRata_22_Nov at 759 and RT105IIIRata_22_Nov at 766.
            dcRT105IIIRata_21_Giu = New DataColumn("RT105IIIRata_21_Giu", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcRT105IIIRata_21_Giu)

            dcRT105IIIRata_21_Nov = New DataColumn("RT105IIIRata_21_Nov", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcRT105IIIRata_21_Nov)

            ' These four take 454 to 457 and mix prefixes: ImpSos20_Q09_4 and ImpSos20_Q14_4, then
            ' ImpSos19_Q09_5 and ImpSos19_Q14_5.
            dcImpSos20_Q09_4 = New DataColumn("ImpSos20_Q09_4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos20_Q09_4)

            dcImpSos20_Q14_4 = New DataColumn("ImpSos20_Q14_4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos20_Q14_4)

            dcImpSos19_Q09_5 = New DataColumn("ImpSos19_Q09_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos19_Q09_5)

            dcImpSos19_Q14_5 = New DataColumn("ImpSos19_Q14_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos19_Q14_5)

            ' Columns for the _20 and _19 suffixes are interleaved here. Neighbouring ordinals do
            ' not mean the same suffix.
            dcTR3IVRataTot_20 = New DataColumn("TR3IVRataTot_20", GetType(Decimal), Nothing, MappingType.Element)
            ' The interleaved block takes 458 to 470, and each total's columns step by three.
            ' TR3IVRataTot_20 is at 458, its Com at 461, Ban at 464 and Add at 467. Likewise
            ' TR3VRataTot_19 is at 459, with Com at 462.
            Columns.Add(Me.dcTR3IVRataTot_20)

            dcTR3VRataTot_19 = New DataColumn("TR3VRataTot_19", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_19)

            dcTR3VIRataTot_19 = New DataColumn("TR3VIRataTot_19", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VIRataTot_19)

            dcTR3IVRataTot_Com_20 = New DataColumn("TR3IVRataTot_Com_20", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_Com_20)

            dcTR3VRataTot_Com_19 = New DataColumn("TR3VRataTot_Com_19", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_Com_19)

            dcTR3VIRataTot_Com_19 = New DataColumn("TR3VIRataTot_Com_19", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VIRataTot_Com_19)

            dcTR3IVRataTot_Ban_20 = New DataColumn("TR3IVRataTot_Ban_20", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_Ban_20)

            dcTR3VRataTot_Ban_19 = New DataColumn("TR3VRataTot_Ban_19", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_Ban_19)

            dcTR3VIRataTot_Ban_19 = New DataColumn("TR3VIRataTot_Ban_19", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VIRataTot_Ban_19)

            dcTR3IVRataTot_Add_20 = New DataColumn("TR3IVRataTot_Add_20", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_Add_20)

            dcTR3VRataTot_Add_19 = New DataColumn("TR3VRataTot_Add_19", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_Add_19)

            dcTR3VIRataTot_Add_19 = New DataColumn("TR3VIRataTot_Add_19", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VIRataTot_Add_19)

            ' TR3IVRataTot_Con_20, ordinal 470, has no matching column for the _19 totals. It is
            ' separate from TR3IVRataTot_Com_20 at 461.
            dcTR3IVRataTot_Con_20 = New DataColumn("TR3IVRataTot_Con_20", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_Con_20)

            ' The ImpSos20 columns ending in _5 and _6 take 471 to 476. ImpSos20_Q92_4 and
            ' ImpSos20_Q93_4, with no Sup in the name, are at 725 and 726.
            dcImpSos20_Q09_5 = New DataColumn("ImpSos20_Q09_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos20_Q09_5)

            dcImpSos20_Q14_5 = New DataColumn("ImpSos20_Q14_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos20_Q14_5)

            dcImpSos20_Q92Sup_5 = New DataColumn("ImpSos20_Q92Sup_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos20_Q92Sup_5)

            dcImpSos20_Q92Sup_6 = New DataColumn("ImpSos20_Q92Sup_6", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos20_Q92Sup_6)

            dcImpSos20_Q93Sup_5 = New DataColumn("ImpSos20_Q93Sup_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos20_Q93Sup_5)

            dcImpSos20_Q93Sup_6 = New DataColumn("ImpSos20_Q93Sup_6", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos20_Q93Sup_6)

            ' TR3VRataTot_20 and its Com, InF, SoF and Add columns take 477 to 481. TR3VRataTot_19
            ' at 459 is a different total, with Com, Ban and Add.
            dcTR3VRataTot_20 = New DataColumn("TR3VRataTot_20", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_20)

            dcTR3VRataTot_Com_20 = New DataColumn("TR3VRataTot_Com_20", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_Com_20)

            dcTR3VRataTot_InF_20 = New DataColumn("TR3VRataTot_InF_20", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_InF_20)

            dcTR3VRataTot_SoF_20 = New DataColumn("TR3VRataTot_SoF_20", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_SoF_20)

            dcTR3VRataTot_Add_20 = New DataColumn("TR3VRataTot_Add_20", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_Add_20)

            ' The ImpSos21 columns ending in _4, _5 and _6 take 482 to 491, after the _3 set at
            ' 431 to 446.
            dcImpSos21_Q09_4 = New DataColumn("ImpSos21_Q09_4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q09_4)

            dcImpSos21_Q09_5 = New DataColumn("ImpSos21_Q09_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q09_5)

            dcImpSos21_Q14_4 = New DataColumn("ImpSos21_Q14_4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q14_4)

            dcImpSos21_Q14_5 = New DataColumn("ImpSos21_Q14_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q14_5)

            dcImpSos21_Q92Sup_4 = New DataColumn("ImpSos21_Q92Sup_4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q92Sup_4)

            dcImpSos21_Q92Sup_5 = New DataColumn("ImpSos21_Q92Sup_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q92Sup_5)

            dcImpSos21_Q92Sup_6 = New DataColumn("ImpSos21_Q92Sup_6", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q92Sup_6)

            dcImpSos21_Q93Sup_4 = New DataColumn("ImpSos21_Q93Sup_4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q93Sup_4)

            dcImpSos21_Q93Sup_5 = New DataColumn("ImpSos21_Q93Sup_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q93Sup_5)

            dcImpSos21_Q93Sup_6 = New DataColumn("ImpSos21_Q93Sup_6", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos21_Q93Sup_6)

            ' Q110IVRata_21, Q110VRata_21 and Q110VIRata_21 take 492 to 494. There is no
            ' Q110IIIRata_21, while the _22 set at 526 to 529 starts from III.
            dcQ110IVRata_21 = New DataColumn("Q110IVRata_21", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ110IVRata_21)

            dcQ110VRata_21 = New DataColumn("Q110VRata_21", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ110VRata_21)

            dcQ110VIRata_21 = New DataColumn("Q110VIRata_21", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ110VIRata_21)

            ' TR3IVRataTot_21 and TR3VRataTot_21 take 495 and 496. Their Com, InF, SoF and Add
            ' columns then alternate IV and V through 504, so in each pair the V column is one
            ' place after the IV column.
            dcTR3IVRataTot_21 = New DataColumn("TR3IVRataTot_21", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_21)

            dcTR3VRataTot_21 = New DataColumn("TR3VRataTot_21", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_21)

            dcTR3IVRataTot_Com_21 = New DataColumn("TR3IVRataTot_Com_21", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_Com_21)

            dcTR3VRataTot_Com_21 = New DataColumn("TR3VRataTot_Com_21", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_Com_21)

            dcTR3IVRataTot_InF_21 = New DataColumn("TR3IVRataTot_InF_21", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_InF_21)

            dcTR3VRataTot_InF_21 = New DataColumn("TR3VRataTot_InF_21", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_InF_21)

            dcTR3IVRataTot_SoF_21 = New DataColumn("TR3IVRataTot_SoF_21", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_SoF_21)

            dcTR3VRataTot_SoF_21 = New DataColumn("TR3VRataTot_SoF_21", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_SoF_21)

            dcTR3IVRataTot_Add_21 = New DataColumn("TR3IVRataTot_Add_21", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_Add_21)

            dcTR3VRataTot_Add_21 = New DataColumn("TR3VRataTot_Add_21", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_Add_21)

            ' The ImpSos22 columns in this run take 505 to 525. The ImpSos22 _2 columns for Q09,
            ' Q14, Q19, Q24 and Q52 come much later, at 743 to 747.
            dcImpSos22_Q09_3 = New DataColumn("ImpSos22_Q09_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q09_3)

            dcImpSos22_Q09_4 = New DataColumn("ImpSos22_Q09_4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q09_4)

            dcImpSos22_Q09_5 = New DataColumn("ImpSos22_Q09_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q09_5)

            dcImpSos22_Q14_3 = New DataColumn("ImpSos22_Q14_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q14_3)

            dcImpSos22_Q14_4 = New DataColumn("ImpSos22_Q14_4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q14_4)

            dcImpSos22_Q14_5 = New DataColumn("ImpSos22_Q14_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q14_5)

            dcImpSos22_Q19_3 = New DataColumn("ImpSos22_Q19_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q19_3)

            dcImpSos22_Q19_3Ires = New DataColumn("ImpSos22_Q19_3Ires", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q19_3Ires)

            dcImpSos22_Q24_3 = New DataColumn("ImpSos22_Q24_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q24_3)

            dcImpSos22_Q52_3 = New DataColumn("ImpSos22_Q52_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q52_3)

            ' ImpSos22_Q58_2, ImpSos22_Q60_2 and ImpSos22_Q61_2 take 515 to 517.
            dcImpSos22_Q58_2 = New DataColumn("ImpSos22_Q58_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q58_2)

            dcImpSos22_Q60_2 = New DataColumn("ImpSos22_Q60_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q60_2)

            dcImpSos22_Q61_2 = New DataColumn("ImpSos22_Q61_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q61_2)

            ' ImpSos22 Q92Sup _3 to _6 take 518 to 521, and Q93Sup _3 to _6 take 522 to 525.
            dcImpSos22_Q92Sup_3 = New DataColumn("ImpSos22_Q92Sup_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q92Sup_3)

            dcImpSos22_Q92Sup_4 = New DataColumn("ImpSos22_Q92Sup_4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q92Sup_4)

            dcImpSos22_Q92Sup_5 = New DataColumn("ImpSos22_Q92Sup_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q92Sup_5)

            dcImpSos22_Q92Sup_6 = New DataColumn("ImpSos22_Q92Sup_6", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q92Sup_6)

            dcImpSos22_Q93Sup_3 = New DataColumn("ImpSos22_Q93Sup_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q93Sup_3)

            dcImpSos22_Q93Sup_4 = New DataColumn("ImpSos22_Q93Sup_4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q93Sup_4)

            dcImpSos22_Q93Sup_5 = New DataColumn("ImpSos22_Q93Sup_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q93Sup_5)

            dcImpSos22_Q93Sup_6 = New DataColumn("ImpSos22_Q93Sup_6", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q93Sup_6)

            ' Q110IIIRata_22 to Q110VIRata_22 take 526 to 529.
            dcQ110IIIRata_22 = New DataColumn("Q110IIIRata_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ110IIIRata_22)

            dcQ110IVRata_22 = New DataColumn("Q110IVRata_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ110IVRata_22)

            dcQ110VRata_22 = New DataColumn("Q110VRata_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ110VRata_22)

            dcQ110VIRata_22 = New DataColumn("Q110VIRata_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ110VIRata_22)

            ' ImpSos22_MIII_2_2 is 530.
            dcImpSos22_MIII_2_2 = New DataColumn("ImpSos22_MIII_2_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_MIII_2_2)

            ' The _22 totals take 531 to 545. TR3IIIRataTot_22 uses Com, InF, SoF and Add, not the
            ' Com, Ban, Add and Soc set of TR3IIIRataTot_21. The columns step by three, III, IV
            ' and V for each part.
            dcTR3IIIRataTot_22 = New DataColumn("TR3IIIRataTot_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIIRataTot_22)

            dcTR3IVRataTot_22 = New DataColumn("TR3IVRataTot_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_22)

            dcTR3VRataTot_22 = New DataColumn("TR3VRataTot_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_22)

            dcTR3IIIRataTot_Com_22 = New DataColumn("TR3IIIRataTot_Com_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIIRataTot_Com_22)

            dcTR3IVRataTot_Com_22 = New DataColumn("TR3IVRataTot_Com_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_Com_22)

            dcTR3VRataTot_Com_22 = New DataColumn("TR3VRataTot_Com_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_Com_22)

            dcTR3IIIRataTot_InF_22 = New DataColumn("TR3IIIRataTot_InF_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIIRataTot_InF_22)

            dcTR3IVRataTot_InF_22 = New DataColumn("TR3IVRataTot_InF_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_InF_22)

            dcTR3VRataTot_InF_22 = New DataColumn("TR3VRataTot_InF_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_InF_22)

            dcTR3IIIRataTot_SoF_22 = New DataColumn("TR3IIIRataTot_SoF_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIIRataTot_SoF_22)

            dcTR3IVRataTot_SoF_22 = New DataColumn("TR3IVRataTot_SoF_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_SoF_22)

            dcTR3VRataTot_SoF_22 = New DataColumn("TR3VRataTot_SoF_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_SoF_22)

            dcTR3IIIRataTot_Add_22 = New DataColumn("TR3IIIRataTot_Add_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIIRataTot_Add_22)

            dcTR3IVRataTot_Add_22 = New DataColumn("TR3IVRataTot_Add_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_Add_22)

            dcTR3VRataTot_Add_22 = New DataColumn("TR3VRataTot_Add_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_Add_22)

            ' TotIIRata_22_2 is 546.
            dcTotIIRata_22_2 = New DataColumn("TotIIRata_22_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotIIRata_22_2)

            ' The ImpSos23 columns take 547 to 581. Unlike ImpSos22, every ImpSos23 column,
            ' including those ending in _2, is in this one run.
            dcImpSos23_Q09_2 = New DataColumn("ImpSos23_Q09_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q09_2)

            dcImpSos23_Q09_3 = New DataColumn("ImpSos23_Q09_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q09_3)

            dcImpSos23_Q09_4 = New DataColumn("ImpSos23_Q09_4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q09_4)

            dcImpSos23_Q09_5 = New DataColumn("ImpSos23_Q09_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q09_5)

            dcImpSos23_Q14_2 = New DataColumn("ImpSos23_Q14_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q14_2)

            dcImpSos23_Q14_3 = New DataColumn("ImpSos23_Q14_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q14_3)

            dcImpSos23_Q14_4 = New DataColumn("ImpSos23_Q14_4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q14_4)

            dcImpSos23_Q14_5 = New DataColumn("ImpSos23_Q14_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q14_5)

            dcImpSos23_Q19_2 = New DataColumn("ImpSos23_Q19_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q19_2)

            ' ImpSos23_Q19_2Ires at 556 and ImpSos23_Q19_3Ires at 558 each follow their plain
            ' counterpart, at 555 and 557.
            dcImpSos23_Q19_2Ires = New DataColumn("ImpSos23_Q19_2Ires", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q19_2Ires)

            dcImpSos23_Q19_3 = New DataColumn("ImpSos23_Q19_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q19_3)

            dcImpSos23_Q19_3Ires = New DataColumn("ImpSos23_Q19_3Ires", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q19_3Ires)

            dcImpSos23_Q24_2 = New DataColumn("ImpSos23_Q24_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q24_2)

            dcImpSos23_Q24_3 = New DataColumn("ImpSos23_Q24_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q24_3)

            dcImpSos23_Q52_2 = New DataColumn("ImpSos23_Q52_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q52_2)

            dcImpSos23_Q52_3 = New DataColumn("ImpSos23_Q52_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q52_3)

            dcImpSos23_Q58_2 = New DataColumn("ImpSos23_Q58_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q58_2)

            ' ImpSos23_Q58_2_2 is a separate column from ImpSos23_Q58_2, not another name for it.
            ' The same holds for the other _2_2 columns.
            dcImpSos23_Q58_2_2 = New DataColumn("ImpSos23_Q58_2_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q58_2_2)

            dcImpSos23_Q58_3 = New DataColumn("ImpSos23_Q58_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q58_3)

            dcImpSos23_Q60_2 = New DataColumn("ImpSos23_Q60_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q60_2)

            dcImpSos23_Q60_2_2 = New DataColumn("ImpSos23_Q60_2_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q60_2_2)

            dcImpSos23_Q60_3 = New DataColumn("ImpSos23_Q60_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q60_3)

            ' ImpSos23 Q92Sup _2 to _6 take 569 to 573, and Q93Sup _2 to _6 take 574 to 578.
            dcImpSos23_Q92Sup_2 = New DataColumn("ImpSos23_Q92Sup_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q92Sup_2)

            dcImpSos23_Q92Sup_3 = New DataColumn("ImpSos23_Q92Sup_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q92Sup_3)

            dcImpSos23_Q92Sup_4 = New DataColumn("ImpSos23_Q92Sup_4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q92Sup_4)

            dcImpSos23_Q92Sup_5 = New DataColumn("ImpSos23_Q92Sup_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q92Sup_5)

            dcImpSos23_Q92Sup_6 = New DataColumn("ImpSos23_Q92Sup_6", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q92Sup_6)

            dcImpSos23_Q93Sup_2 = New DataColumn("ImpSos23_Q93Sup_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q93Sup_2)

            dcImpSos23_Q93Sup_3 = New DataColumn("ImpSos23_Q93Sup_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q93Sup_3)

            dcImpSos23_Q93Sup_4 = New DataColumn("ImpSos23_Q93Sup_4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q93Sup_4)

            dcImpSos23_Q93Sup_5 = New DataColumn("ImpSos23_Q93Sup_5", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q93Sup_5)

            dcImpSos23_Q93Sup_6 = New DataColumn("ImpSos23_Q93Sup_6", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_Q93Sup_6)

            ' ImpSos23_MIII_2_2, ImpSos23_MIII_2_2_2 and ImpSos23_MIII_3_2 take 579 to 581.
            dcImpSos23_MIII_2_2 = New DataColumn("ImpSos23_MIII_2_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_MIII_2_2)

            dcImpSos23_MIII_2_2_2 = New DataColumn("ImpSos23_MIII_2_2_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_MIII_2_2_2)

            dcImpSos23_MIII_3_2 = New DataColumn("ImpSos23_MIII_3_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos23_MIII_3_2)

            ' The _23 totals take 582 to 597: II, III, IV and V for the total, then for Com, InF
            ' and Add. There is no SoF column for this suffix.
            dcTR3IIRataTot_23 = New DataColumn("TR3IIRataTot_23", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIRataTot_23)

            dcTR3IIIRataTot_23 = New DataColumn("TR3IIIRataTot_23", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIIRataTot_23)

            dcTR3IVRataTot_23 = New DataColumn("TR3IVRataTot_23", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_23)

            dcTR3VRataTot_23 = New DataColumn("TR3VRataTot_23", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_23)

            dcTR3IIRataTot_Com_23 = New DataColumn("TR3IIRataTot_Com_23", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIRataTot_Com_23)

            dcTR3IIIRataTot_Com_23 = New DataColumn("TR3IIIRataTot_Com_23", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIIRataTot_Com_23)

            dcTR3IVRataTot_Com_23 = New DataColumn("TR3IVRataTot_Com_23", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_Com_23)

            dcTR3VRataTot_Com_23 = New DataColumn("TR3VRataTot_Com_23", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_Com_23)

            dcTR3IIRataTot_InF_23 = New DataColumn("TR3IIRataTot_InF_23", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIRataTot_InF_23)

            dcTR3IIIRataTot_InF_23 = New DataColumn("TR3IIIRataTot_InF_23", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIIRataTot_InF_23)

            dcTR3IVRataTot_InF_23 = New DataColumn("TR3IVRataTot_InF_23", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_InF_23)

            dcTR3VRataTot_InF_23 = New DataColumn("TR3VRataTot_InF_23", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_InF_23)

            dcTR3IIRataTot_Add_23 = New DataColumn("TR3IIRataTot_Add_23", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIRataTot_Add_23)

            dcTR3IIIRataTot_Add_23 = New DataColumn("TR3IIIRataTot_Add_23", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIIRataTot_Add_23)

            dcTR3IVRataTot_Add_23 = New DataColumn("TR3IVRataTot_Add_23", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IVRataTot_Add_23)

            dcTR3VRataTot_Add_23 = New DataColumn("TR3VRataTot_Add_23", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3VRataTot_Add_23)

            ' TotIIRata_23_2, TotIIRata_23_2_2 and TotIIIRata_23_2 take 598 to 600, with Filler02
            ' at 601.
            dcTotIIRata_23_2 = New DataColumn("TotIIRata_23_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotIIRata_23_2)

            dcTotIIRata_23_2_2 = New DataColumn("TotIIRata_23_2_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotIIRata_23_2_2)

            dcTotIIIRata_23_2 = New DataColumn("TotIIIRata_23_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotIIIRata_23_2)

            ' Filler02 sits between TotIIIRata_23_2 and TotIIRata107_23_2_2. Like the other
            ' fillers it keeps the later columns at their ordinals, but unlike Filler03 and
            ' Filler04 it is Decimal.
            dcFiller02 = New DataColumn("Filler02", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcFiller02)

            ' TotIIRata107_23_2_2 and TotIIIRata107_23_2 take 602 and 603.
            dcTotIIRata107_23_2_2 = New DataColumn("TotIIRata107_23_2_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotIIRata107_23_2_2)

            dcTotIIIRata107_23_2 = New DataColumn("TotIIIRata107_23_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotIIIRata107_23_2)

            ' ImpSosResidua is 604.
            dcImpSosResidua = New DataColumn("ImpSosResidua", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosResidua)

            ' Calc_Cam is 605 and TipoSez 606, both Int16.
            dcCalc_Cam = New DataColumn("Calc_Cam", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcCalc_Cam)

            dcTipoSez = New DataColumn("TipoSez", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcTipoSez)

            ' StartUp is a one-character string, not a Boolean. A non-string value is stored as
            ' bridator text, so assigning True produces "True", four characters, which MaxLength 1
            ' rejects. The same applies to Iscritto, IscrittoREA, ConfFatt, Pagato and the
            ' one-character X46 columns.
            dcStartUp = New DataColumn("StartUp", GetType(String), Nothing, MappingType.Element)
            dcStartUp.MaxLength = 1
            ' StartUp is ordinal 607. DetraInvStartUp and IntUtiInvStartUp, Decimal columns at 676
            ' and 677, are separate and do not change when this flag does.
            Columns.Add(Me.dcStartUp)

            ' DataRegImprese is text of at most 8 characters. It is not a DateTime column, so no
            ' date check happens at this level.
            dcDataRegImprese = New DataColumn("DataRegImprese", GetType(String), Nothing, MappingType.Element)
            ' Eight characters fit and a ninth is refused. Because the value is text, leading
            ' zeros are kept and count toward the eight.
            dcDataRegImprese.MaxLength = 8
            Columns.Add(Me.dcDataRegImprese)

            ' Iscritto is 609 and IscrittoREA 610.
            dcIscritto = New DataColumn("Iscritto", GetType(String), Nothing, MappingType.Element)
            dcIscritto.MaxLength = 1
            Columns.Add(Me.dcIscritto)

            dcIscrittoREA = New DataColumn("IscrittoREA", GetType(String), Nothing, MappingType.Element)
            dcIscrittoREA.MaxLength = 1
            Columns.Add(Me.dcIscrittoREA)

            ' TipoImpresa is 611.
            dcTipoImpresa = New DataColumn("TipoImpresa", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcTipoImpresa)

            ' CodEnteLoc allows 2 characters, so a three-character value such as "123" is rejected
            ' on assignment.
            dcCodEnteLoc = New DataColumn("CodEnteLoc", GetType(String), Nothing, MappingType.Element)
            ' CodEnteLoc is 612. As text, "07" keeps its leading zero, while assigning the number
            ' 7 stores "7", and the two compare as different values.
            dcCodEnteLoc.MaxLength = 2
            Columns.Add(Me.dcCodEnteLoc)

            ' TipoCateg is 613 and TipoSogg 614.
            dcTipoCateg = New DataColumn("TipoCateg", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcTipoCateg)

            dcTipoSogg = New DataColumn("TipoSogg", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcTipoSogg)

            ' ConfFatt is 615, and Calc_Fatt, an Int16, is 616.
            dcConfFatt = New DataColumn("ConfFatt", GetType(String), Nothing, MappingType.Element)
            dcConfFatt.MaxLength = 1
            Columns.Add(Me.dcConfFatt)

            dcCalc_Fatt = New DataColumn("Calc_Fatt", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcCalc_Fatt)

            ' E_Fatturato is Int64 among Decimal columns. A fractional value written here loses
            ' bridator fraction.
            dcE_Fatturato = New DataColumn("E_Fatturato", GetType(Long), Nothing, MappingType.Element)
            ' E_Fatturato is 617.
            Columns.Add(Me.dcE_Fatturato)

            ' DirCamDovuto is 618, Pagato 619 and DirCamVers 620.
            dcDirCamDovuto = New DataColumn("DirCamDovuto", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcDirCamDovuto)

            dcPagato = New DataColumn("Pagato", GetType(String), Nothing, MappingType.Element)
            dcPagato.MaxLength = 1
            Columns.Add(Me.dcPagato)

            dcDirCamVers = New DataColumn("DirCamVers", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcDirCamVers)

            ' DirAnnuo is 621 and DirAnnuoTot 622. DirAnnuoTot is stored, so it keeps its last
            ' written value when DirAnnuo changes.
            dcDirAnnuo = New DataColumn("DirAnnuo", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcDirAnnuo)

            dcDirAnnuoTot = New DataColumn("DirAnnuoTot", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcDirAnnuoTot)

            ' PercMagg at 623 and ImpMagg at 624 are independent. Changing PercMagg from 10 to 20
            ' leaves ImpMagg as it was until code writes it.
            dcPercMagg = New DataColumn("PercMagg", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcPercMagg)

            dcImpMagg = New DataColumn("ImpMagg", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpMagg)

            ' DirCamVersSede is 625.
            dcDirCamVersSede = New DataColumn("DirCamVersSede", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcDirCamVersSede)

            ' DirCamAnnoRif is a 4-character string, not a number. Arithmetic on it needs an
            ' explicit conversion.
            dcDirCamAnnoRif = New DataColumn("DirCamAnnoRif", GetType(String), Nothing, MappingType.Element)
            ' DirCamAnnoRif is 626. A number assigned here is turned into text first, so 12345
            ' becomes "12345", five characters, and is refused.
            dcDirCamAnnoRif.MaxLength = 4
            Columns.Add(Me.dcDirCamAnnoRif)

            ' NumUniLoc is Int16, so it cannot hold more than 32767.
            dcNumUniLoc = New DataColumn("NumUniLoc", GetType(Short), Nothing, MappingType.Element)
            ' NumUniLoc is 627. In Visual Basic, adding two Short values gives a Short, so 20000 +
            ' 20000 raises OverflowException even before anything is stored.
            Columns.Add(Me.dcNumUniLoc)

            dcDirCamDovLoc = New DataColumn("DirCamDovLoc", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcDirCamDovLoc)

            ' The Irap group has no Deb column and starts at Cred. It is added here, well after
            ' the other amount groups.
            dcIrap_Cred = New DataColumn("Irap_Cred", GetType(Long), Nothing, MappingType.Element)
            ' Irap spans 629 to 633: Cred, Rimb, Comp, Ecc, CredTra. With no Deb, its first four
            ' columns follow the same order as the first four of Q11BS.
            Columns.Add(Me.dcIrap_Cred)

            dcIrap_Rimb = New DataColumn("Irap_Rimb", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIrap_Rimb)

            dcIrap_Comp = New DataColumn("Irap_Comp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIrap_Comp)

            dcIrap_Ecc = New DataColumn("Irap_Ecc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIrap_Ecc)

            dcIrap_CredTra = New DataColumn("Irap_CredTra", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIrap_CredTra)

            ' The columns ending in P, and those ending in D further on, form two parallel Decimal
            ' sets. The D set also has TotStudiD, with no P counterpart, so the P set has 18
            ' columns and the D set 19.
            dcSalIrpegP = New DataColumn("SalIrpegP", GetType(Decimal), Nothing, MappingType.Element)
            ' The P set spans 634 to 651.
            Columns.Add(Me.dcSalIrpegP)

            dcSalIrapP = New DataColumn("SalIrapP", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcSalIrapP)

            dcAc1IrpegP = New DataColumn("Ac1IrpegP", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc1IrpegP)

            dcAc1IrapP = New DataColumn("Ac1IrapP", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc1IrapP)

            dcImpSosQ62SaldoP = New DataColumn("ImpSosQ62SaldoP", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ62SaldoP)

            dcImpSosQ62IAccP = New DataColumn("ImpSosQ62IAccP", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ62IAccP)

            dcAltreImpIAccP = New DataColumn("AltreImpIAccP", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAltreImpIAccP)

            ' TotSalP, TotCreDimIP and TotVersIP take 641 to 643.
            dcTotSalP = New DataColumn("TotSalP", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotSalP)

            dcTotCreDimIP = New DataColumn("TotCreDimIP", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotCreDimIP)

            dcTotVersIP = New DataColumn("TotVersIP", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotVersIP)

            dcAc2IrpegP = New DataColumn("Ac2IrpegP", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2IrpegP)

            dcAc2IrapP = New DataColumn("Ac2IrapP", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2IrapP)

            dcAc2MaggIresP = New DataColumn("Ac2MaggIresP", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2MaggIresP)

            dcAltreImpIIAccP = New DataColumn("AltreImpIIAccP", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAltreImpIIAccP)

            dcTotAccIIP = New DataColumn("TotAccIIP", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotAccIIP)

            dcTotCreDimIIP = New DataColumn("TotCreDimIIP", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotCreDimIIP)

            dcTotVersIIP = New DataColumn("TotVersIIP", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotVersIIP)

            dcTotVersP = New DataColumn("TotVersP", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotVersP)

            ' The D set spans 652 to 670.
            dcSalIrpegD = New DataColumn("SalIrpegD", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcSalIrpegD)

            dcSalIrapD = New DataColumn("SalIrapD", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcSalIrapD)

            dcAc1IrpegD = New DataColumn("Ac1IrpegD", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc1IrpegD)

            dcAc1IrapD = New DataColumn("Ac1IrapD", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc1IrapD)

            dcImpSosQ62SaldoD = New DataColumn("ImpSosQ62SaldoD", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ62SaldoD)

            dcImpSosQ62IAccD = New DataColumn("ImpSosQ62IAccD", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ62IAccD)

            ' TotStudiD at 658 shifts every later D column. SalIrpegD is SalIrpegP + 18, 634 to
            ' 652, but AltreImpIAccD is AltreImpIAccP + 19, 640 to 659. A mapping that adds a
            ' fixed 18 is wrong from here on.
            dcTotStudiD = New DataColumn("TotStudiD", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotStudiD)

            dcAltreImpIAccD = New DataColumn("AltreImpIAccD", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAltreImpIAccD)

            dcTotSalD = New DataColumn("TotSalD", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotSalD)

            dcTotCreDimID = New DataColumn("TotCreDimID", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotCreDimID)

            dcTotVersID = New DataColumn("TotVersID", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotVersID)

            dcAc2IrpegD = New DataColumn("Ac2IrpegD", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2IrpegD)

            dcAc2IrapD = New DataColumn("Ac2IrapD", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2IrapD)

            dcAc2MaggIresD = New DataColumn("Ac2MaggIresD", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2MaggIresD)

            dcAltreImpIIAccD = New DataColumn("AltreImpIIAccD", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAltreImpIIAccD)

            dcTotAccIID = New DataColumn("TotAccIID", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotAccIID)

            dcTotCreDimIID = New DataColumn("TotCreDimIID", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotCreDimIID)

            dcTotVersIID = New DataColumn("TotVersIID", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotVersIID)

            dcTotVersD = New DataColumn("TotVersD", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotVersD)

            ' RipDaConsolidato is 671, an Int16.
            dcRipDaConsolidato = New DataColumn("RipDaConsolidato", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcRipDaConsolidato)

            ' TassPlusvIres, TassPlusvMagg, TassPlusvIntFin and TassPlusvAdd take 672 to 675.
            dcTassPlusvIres = New DataColumn("TassPlusvIres", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTassPlusvIres)

            dcTassPlusvMagg = New DataColumn("TassPlusvMagg", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTassPlusvMagg)

            dcTassPlusvIntFin = New DataColumn("TassPlusvIntFin", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTassPlusvIntFin)

            dcTassPlusvAdd = New DataColumn("TassPlusvAdd", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTassPlusvAdd)

            ' DetraInvStartUp is 676 and IntUtiInvStartUp 677.
            dcDetraInvStartUp = New DataColumn("DetraInvStartUp", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcDetraInvStartUp)

            dcIntUtiInvStartUp = New DataColumn("IntUtiInvStartUp", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcIntUtiInvStartUp)

            ' Ires_TotIV_Rid is 678, and ModCompInt, an Int16, is 679.
            dcIres_TotIV_Rid = New DataColumn("Ires_TotIV_Rid", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcIres_TotIV_Rid)

            dcModCompInt = New DataColumn("ModCompInt", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcModCompInt)

            ' Ac1_Ires20, Ac2_Ires20, Ac1_Irap20 and Ac2_Irap20 take 680 to 683.
            dcAc1_Ires20 = New DataColumn("Ac1_Ires20", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc1_Ires20)

            dcAc2_Ires20 = New DataColumn("Ac2_Ires20", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2_Ires20)

            dcAc1_Irap20 = New DataColumn("Ac1_Irap20", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc1_Irap20)

            dcAc2_Irap20 = New DataColumn("Ac2_Irap20", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2_Irap20)

            ' ImpSosQ10 is 684. It is a Decimal column with no tie to the Int64 Q10S group at 81
            ' to 86.
            dcImpSosQ10 = New DataColumn("ImpSosQ10", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ10)

            ' SezIITotComp, Int64, is 685 and NumRighi_SezII, Int16, is 686.
            dcSezIITotComp = New DataColumn("SezIITotComp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcSezIITotComp)

            dcNumRighi_SezII = New DataColumn("NumRighi_SezII", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcNumRighi_SezII)

            ' The DI columns for many groups are added here, away from their groups, so a group's
            ' columns are not contiguous. Irpeg_DI, for instance, is far from Irpeg_Deb by
            ' ordinal, and position alone cannot tell which group a DI column belongs to.
            dcIrpeg_DI = New DataColumn("Irpeg_DI", GetType(Long), Nothing, MappingType.Element)
            ' The DI block runs from Irpeg_DI at 687 to I_DI at 697, in the order Irpeg, I1, M,
            ' Q11BS, Q12S, Q18S, T, M2, Q12E, Q18E, I. Q11AS_DI comes two columns later, at 700.
            Columns.Add(Me.dcIrpeg_DI)

            dcI1_DI = New DataColumn("I1_DI", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI1_DI)

            dcM_DI = New DataColumn("M_DI", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM_DI)

            dcQ11BS_DI = New DataColumn("Q11BS_DI", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ11BS_DI)

            dcQ12S_DI = New DataColumn("Q12S_DI", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ12S_DI)

            dcQ18S_DI = New DataColumn("Q18S_DI", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ18S_DI)

            dcT_DI = New DataColumn("T_DI", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcT_DI)

            dcM2_DI = New DataColumn("M2_DI", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcM2_DI)

            dcQ12E_DI = New DataColumn("Q12E_DI", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ12E_DI)

            dcQ18E_DI = New DataColumn("Q18E_DI", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ18E_DI)

            dcI_DI = New DataColumn("I_DI", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcI_DI)

            ' K_DaRK belongs to the K group by name but is added here among the DI columns, well
            ' after K_CredTra.
            dcK_DaRK = New DataColumn("K_DaRK", GetType(Long), Nothing, MappingType.Element)
            ' K_DaRK is 698.
            Columns.Add(Me.dcK_DaRK)

            ' ImpSos19_RT_3 at 699 sits among the DI columns, so Q11AS_DI cannot be reached by
            ' counting on from I_DI.
            dcImpSos19_RT_3 = New DataColumn("ImpSos19_RT_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos19_RT_3)

            dcQ11AS_DI = New DataColumn("Q11AS_DI", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcQ11AS_DI)

            dcImpSos20_RT_2 = New DataColumn("ImpSos20_RT_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos20_RT_2)

            dcImpSos20_RT_3 = New DataColumn("ImpSos20_RT_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos20_RT_3)

            ' SalIVAFE, Ac1IVAFE, SalIVIE, Ac1IVIE, Ac2IVAFE and Ac2IVIE take 703 to 708. Their
            ' names use IVAFE and IVIE, one letter shorter than the IVAFEE and IVIEE groups.
            dcSalIVAFE = New DataColumn("SalIVAFE", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcSalIVAFE)

            dcAc1IVAFE = New DataColumn("Ac1IVAFE", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc1IVAFE)

            dcSalIVIE = New DataColumn("SalIVIE", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcSalIVIE)

            dcAc1IVIE = New DataColumn("Ac1IVIE", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc1IVIE)

            dcAc2IVAFE = New DataColumn("Ac2IVAFE", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2IVAFE)

            dcAc2IVIE = New DataColumn("Ac2IVIE", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcAc2IVIE)

            ' W2_CalcCredIRES at 709 comes before W_CalcCredIRES at 710, and both are Int16.
            dcW2_CalcCredIRES = New DataColumn("W2_CalcCredIRES", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcW2_CalcCredIRES)

            dcW_CalcCredIRES = New DataColumn("W_CalcCredIRES", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcW_CalcCredIRES)

            ' ImpSosT105_2, TotIRataT_2, ImpSosMRataI_2, ImpSos20_RT_2_2 and ImpSos20_RT_3_2 take
            ' 711 to 715.
            dcImpSosT105_2 = New DataColumn("ImpSosT105_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosT105_2)

            dcTotIRataT_2 = New DataColumn("TotIRataT_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotIRataT_2)

            dcImpSosMRataI_2 = New DataColumn("ImpSosMRataI_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosMRataI_2)

            dcImpSos20_RT_2_2 = New DataColumn("ImpSos20_RT_2_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos20_RT_2_2)

            dcImpSos20_RT_3_2 = New DataColumn("ImpSos20_RT_3_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos20_RT_3_2)

            ' X46EsoneroGar is Int16, while the other X46 columns are one-character strings.
            dcX46EsoneroGar = New DataColumn("X46EsoneroGar", GetType(Short), Nothing, MappingType.Element)
            ' X46EsoneroGar is 716. A letter such as "A" fails Int16 conversion here, though it
            ' would fit in the string X46 columns.
            Columns.Add(Me.dcX46EsoneroGar)

            ' X46Firma, X46Interpello, X46_A, X46_B, X46_C and X46Firma_2 take 717 to 722.
            dcX46Firma = New DataColumn("X46Firma", GetType(String), Nothing, MappingType.Element)
            dcX46Firma.MaxLength = 1
            Columns.Add(Me.dcX46Firma)

            dcX46Interpello = New DataColumn("X46Interpello", GetType(String), Nothing, MappingType.Element)
            dcX46Interpello.MaxLength = 1
            Columns.Add(Me.dcX46Interpello)

            dcX46_A = New DataColumn("X46_A", GetType(String), Nothing, MappingType.Element)
            dcX46_A.MaxLength = 1
            Columns.Add(Me.dcX46_A)

            dcX46_B = New DataColumn("X46_B", GetType(String), Nothing, MappingType.Element)
            dcX46_B.MaxLength = 1
            Columns.Add(Me.dcX46_B)

            dcX46_C = New DataColumn("X46_C", GetType(String), Nothing, MappingType.Element)
            dcX46_C.MaxLength = 1
            Columns.Add(Me.dcX46_C)

            ' X46Firma_2 at 722 is a separate column from X46Firma at 717.
            dcX46Firma_2 = New DataColumn("X46Firma_2", GetType(String), Nothing, MappingType.Element)
            dcX46Firma_2.MaxLength = 1
            Columns.Add(Me.dcX46Firma_2)

            ' NumModSezIV is Int16 and TotSez_IV is Int64. Neither is computed from other columns.
            dcNumModSezIV = New DataColumn("NumModSezIV", GetType(Short), Nothing, MappingType.Element)
            ' NumModSezIV is 723 and TotSez_IV 724.
            Columns.Add(Me.dcNumModSezIV)

            dcTotSez_IV = New DataColumn("TotSez_IV", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcTotSez_IV)

            ' ImpSos20_Q92_4 and ImpSos20_Q93_4 take 725 and 726.
            dcImpSos20_Q92_4 = New DataColumn("ImpSos20_Q92_4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos20_Q92_4)

            dcImpSos20_Q93_4 = New DataColumn("ImpSos20_Q93_4", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos20_Q93_4)

            ' ImpSosQ58IIRata is 727, ImpSosQ58IRata_2 728, ImpSosQ60IIRata 729 and
            ' ImpSosQ60IRata_2 730.
            dcImpSosQ58IIRata = New DataColumn("ImpSosQ58IIRata", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ58IIRata)

            dcImpSosQ58IRata_2 = New DataColumn("ImpSosQ58IRata_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ58IRata_2)

            dcImpSosQ60IIRata = New DataColumn("ImpSosQ60IIRata", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ60IIRata)

            dcImpSosQ60IRata_2 = New DataColumn("ImpSosQ60IRata_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosQ60IRata_2)

            ' ImpSosT105_1 is 731, twenty places after ImpSosT105_2 at 711, so _1 does not come
            ' before _2 by ordinal.
            dcImpSosT105_1 = New DataColumn("ImpSosT105_1", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosT105_1)

            ' ImpSosMRataI_2_2 is 732, apart from ImpSosMRataI_2 at 713.
            dcImpSosMRataI_2_2 = New DataColumn("ImpSosMRataI_2_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosMRataI_2_2)

            ' The four Sto columns take 733 to 736: Ac1Irpeg, Ac1Irap, Ac2Irpeg, Ac2Irap.
            dcI_Ac1IrpegSto = New DataColumn("I_Ac1IrpegSto", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcI_Ac1IrpegSto)

            dcI_Ac1IrapSto = New DataColumn("I_Ac1IrapSto", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcI_Ac1IrapSto)

            dcI_Ac2IrpegSto = New DataColumn("I_Ac2IrpegSto", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcI_Ac2IrpegSto)

            dcI_Ac2IrapSto = New DataColumn("I_Ac2IrapSto", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcI_Ac2IrapSto)

            ' These four Int64 columns complete the IVAFEE and IVIEE groups, far from the rest of
            ' those groups by ordinal.
            dcIVAFEE_DI = New DataColumn("IVAFEE_DI", GetType(Long), Nothing, MappingType.Element)
            ' IVAFEE_DI is 737, IVAFEE_SaldoVersato 738, IVIEE_DI 739 and IVIEE_SaldoVersato 740.
            Columns.Add(Me.dcIVAFEE_DI)

            dcIVAFEE_SaldoVersato = New DataColumn("IVAFEE_SaldoVersato", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIVAFEE_SaldoVersato)

            dcIVIEE_DI = New DataColumn("IVIEE_DI", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIVIEE_DI)

            dcIVIEE_SaldoVersato = New DataColumn("IVIEE_SaldoVersato", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(Me.dcIVIEE_SaldoVersato)

            ' ImpSosT107_1 is 741.
            dcImpSosT107_1 = New DataColumn("ImpSosT107_1", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSosT107_1)

            ' Filler01 is a Decimal column that nothing else in this method refers to. It still
            ' takes an ordinal, so removing it shifts every later column, including the Sys_
            ' columns.
            dcFiller01 = New DataColumn("Filler01", GetType(Decimal), Nothing, MappingType.Element)
            ' Filler01 is 742.
            Columns.Add(Me.dcFiller01)

            ' The ImpSos22 _2 columns for Q09, Q14, Q19, Q24 and Q52 take 743 to 747.
            dcImpSos22_Q09_2 = New DataColumn("ImpSos22_Q09_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q09_2)

            dcImpSos22_Q14_2 = New DataColumn("ImpSos22_Q14_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q14_2)

            dcImpSos22_Q19_2 = New DataColumn("ImpSos22_Q19_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q19_2)

            dcImpSos22_Q24_2 = New DataColumn("ImpSos22_Q24_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q24_2)

            dcImpSos22_Q52_2 = New DataColumn("ImpSos22_Q52_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q52_2)

            ' The RQ58, RQ60 and RQ61 columns here are distinct from ImpSos22_Q58_2,
            ' ImpSos22_Q60_2 and ImpSos22_Q61_2 added earlier. Both spellings exist in the same
            ' row.
            dcImpSos22_RQ58_3 = New DataColumn("ImpSos22_RQ58_3", GetType(Decimal), Nothing, MappingType.Element)
            ' The RQ columns take 748 to 753, with the _3 column before the _2 column in each
            ' pair: RQ58_3 at 748, RQ58_2 at 749.
            Columns.Add(Me.dcImpSos22_RQ58_3)

            dcImpSos22_RQ58_2 = New DataColumn("ImpSos22_RQ58_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_RQ58_2)

            dcImpSos22_RQ60_3 = New DataColumn("ImpSos22_RQ60_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_RQ60_3)

            dcImpSos22_RQ60_2 = New DataColumn("ImpSos22_RQ60_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_RQ60_2)

            dcImpSos22_RQ61_3 = New DataColumn("ImpSos22_RQ61_3", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_RQ61_3)

            dcImpSos22_RQ61_2 = New DataColumn("ImpSos22_RQ61_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_RQ61_2)

            ' ImpSos22_Q92_2_Sup and ImpSos22_Q92_2_Inf take 754 and 755, in the same underscore
            ' style as ImpSos21_Q92_3_Sup.
            dcImpSos22_Q92_2_Sup = New DataColumn("ImpSos22_Q92_2_Sup", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q92_2_Sup)

            dcImpSos22_Q92_2_Inf = New DataColumn("ImpSos22_Q92_2_Inf", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q92_2_Inf)

            ' ImpSos22_Q100_2 is 756 and ImpSos22_Q110_2 757.
            dcImpSos22_Q100_2 = New DataColumn("ImpSos22_Q100_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q100_2)

            dcImpSos22_Q110_2 = New DataColumn("ImpSos22_Q110_2", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_Q110_2)

            ' ImpSos22_MII_2_Nov is 758 and RT105IIRata_22_Nov 759.
            dcImpSos22_MII_2_Nov = New DataColumn("ImpSos22_MII_2_Nov", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_MII_2_Nov)

            dcRT105IIRata_22_Nov = New DataColumn("RT105IIRata_22_Nov", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcRT105IIRata_22_Nov)

            ' TR3IIRataTot_22 and its Com, Ban, Add and Soc columns take 760 to 764.
            dcTR3IIRataTot_22 = New DataColumn("TR3IIRataTot_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIRataTot_22)

            dcTR3IIRataTot_Com_22 = New DataColumn("TR3IIRataTot_Com_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIRataTot_Com_22)

            dcTR3IIRataTot_Ban_22 = New DataColumn("TR3IIRataTot_Ban_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIRataTot_Ban_22)

            dcTR3IIRataTot_Add_22 = New DataColumn("TR3IIRataTot_Add_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIRataTot_Add_22)

            dcTR3IIRataTot_Soc_22 = New DataColumn("TR3IIRataTot_Soc_22", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcTR3IIRataTot_Soc_22)

            ' ImpSos22_MII_3_Nov is 765 and RT105IIIRata_22_Nov 766.
            dcImpSos22_MII_3_Nov = New DataColumn("ImpSos22_MII_3_Nov", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSos22_MII_3_Nov)

            dcRT105IIIRata_22_Nov = New DataColumn("RT105IIIRata_22_Nov", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcRT105IIIRata_22_Nov)

            ' Third key column, at most 3 characters. It is added near the end, but bridator position
            ' does not affect the key, because the constraint lists bridator columns explicitly.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc is ordinal 767, just before Sys_Identity at 768 and Sys_NumDic at 769.
            Columns.Add(Me.dcSys_NumArc)

            ' Sys_Identity is filled by ADO.NET for rows added without a value: seed 1 and step 1
            ' give 1, 2 and 3 to the first three new rows. AutoIncrement does not make a column
            ' unique, and this one is not in the key. A value written explicitly can therefore
            ' equal another row's.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, MappingType.Element)
            ' For new rows this is met automatically, because AutoIncrement supplies a value. It
            ' only takes effect if code assigns DBNull to the column directly.
            dcSys_Identity.AllowDBNull = False
            ' The value is assigned when NewRow is called, not when the row is added. Calling
            ' NewRow twice and adding only the second row leaves 1 unused and gives the added row
            ' 2. Writing a larger value, such as 10, moves the counter, so the next generated
            ' value is 11.
            dcSys_Identity.AutoIncrement = True
            ' The counter belongs to this DataColumn instance and runs in memory. A second table
            ' built by this method keeps bridator own counter, which starts again at 1.
            dcSys_Identity.AutoIncrementSeed = 1
            ' With seed 1 and step 1, the nth generated value is 1 + (n - 1) × 1 = n. Int32 limits
            ' the range to 2,147,483,647. Sys_Identity is ordinal 768.
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(Me.dcSys_Identity)

            ' Sys_NumDic has no default and no auto-increment, yet refuses DBNull. While
            ' constraints are enforced, every new row must have it assigned before Rows.Add, or
            ' the add throws NoNullAllowedException. It is not part of the key, so many rows may
            ' share one value.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is ordinal 769. While constraints are enforced, a row in the table always
            ' holds an Int32 here, so CInt(row("Sys_NumDic")) does not meet DBNull.
            Columns.Add(Me.dcSys_NumDic)

            ' This and the columns after it come after the Sys_ columns. Appending new columns at
            ' the end, as here, leaves every earlier ordinal unchanged. Inserting them higher up
            ' does not.
            dcImpSos22_Q19_2_Rid = New DataColumn("ImpSos22_Q19_2_Rid", GetType(Decimal), Nothing, MappingType.Element)
            ' ImpSos22_Q19_2_Rid is 770, separate from ImpSos22_Q19_2 at 745.
            Columns.Add(Me.dcImpSos22_Q19_2_Rid)

            ' DirIncrementato is 771, FlagIncremento, an Int16, 772, and Incremento 773. None of
            ' the three is computed from another.
            dcDirIncrementato = New DataColumn("DirIncrementato", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcDirIncrementato)

            dcFlagIncremento = New DataColumn("FlagIncremento", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(Me.dcFlagIncremento)

            dcIncremento = New DataColumn("Incremento", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcIncremento)

            ' ImpSost23_Q96 and ImpSost23_Q97 are separate from ImpSosQ96 and ImpSosQ97 above.
            ' Each name reaches only bridator own column.
            dcImpSost23_Q96 = New DataColumn("ImpSost23_Q96", GetType(Decimal), Nothing, MappingType.Element)
            ' ImpSost23_Q96 and ImpSost23_Q97 take 774 and 775, the last two ordinals.
            Columns.Add(Me.dcImpSost23_Q96)

            dcImpSost23_Q97 = New DataColumn("ImpSost23_Q97", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(Me.dcImpSost23_Q97)

            ' The constraint comes last because all three key columns must already be in Columns;
            ' a column outside this table makes Constraints.Add throw. With True it becomes the
            ' primary key, so Rows.Find(New Object() {padre, custom, numArc}) takes values in this
            ' array order. A row repeating all three values throws ConstraintException. Unless
            ' CaseSensitive is True, key text differing only in case counts as a match.
            Constraints.Add(New UniqueConstraint("Uqc760_032", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

    End Class

End Class
