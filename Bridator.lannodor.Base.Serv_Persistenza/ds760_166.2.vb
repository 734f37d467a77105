' Defines the table schema for a DataSet built on the framework's DataSetBase. The nested
' DataTableBase subclass does its setup in the private InitClass. InitClass first creates a few
' short String columns with length limits and the String key Codice. It then adds a long run of
' nullable Decimal columns grouped by name prefix, an Int32 auto-number as the last column, and a
' primary-key unique constraint on Codice. Each DataColumn is stored in its dc-prefixed field and
' added to the table's Columns collection, so the field and the table refer to the same column
' object. Apart from lengths, the key, the auto-number and non-null identity, InitClass sets no
' ranges, expressions or links between columns; callers must validate values themselves.
Partial Public Class ds760_166
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "_760_166DataTable"

    Partial Public Class _760_166DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "Private"
        ''' <summary>
        ''' InitClass builds the whole schema of the table: every column with bridator type and length,
        ''' the auto-numbered identity, and the unique key on Codice. The order of the Columns.Add
        ''' calls fixes each column's ordinal. Code that reads rows by index, or maps a result set
        ''' to the table by position, depends on this exact order, so a column inserted ahead of
        ''' others shifts every ordinal after it. Running this method twice on the same table would
        ''' add column names that already exist and fail with a DuplicateNameException.
        ''' </summary>
        Private Sub InitClass()


            ' FLAG is a one-character String column at ordinal 0, the first slot in any positional
            ' mapping. AllowDBNull is left at its default of True, so a row may leave it as
            ' DBNull.Value. A single character such as "X" is accepted.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' With MaxLength 1, assigning "AB" to this column makes the row raise an
            ' ArgumentException at assignment time, before the row ever reaches the table's rows.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            ' DatVar sits at ordinal 1. Because it is a String, the table does not parse or check
            ' its content, so any six characters pass as long as the length fits.
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' "123456" fits the limit of six and "1234567" is refused with an ArgumentException
            ' when it is assigned to the row.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            ' OraVar, at ordinal 2, is like DatVar but limited to four characters. A
            ' five-character value is refused on assignment. The table fills neither of the two
            ' columns on its own.
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            ' FlagEdit repeats FLAG's one-character limit at ordinal 3. The two flag columns are
            ' independent, and nothing in the schema ties a value in one to a value in the other.
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            ' Codice, up to 10 characters, is the key column. The constraint added at the end of
            ' this method makes it the primary key, so it cannot be null and two rows with the
            ' same code cannot coexist while constraints are enforced. Comparison follows the
            ' CaseSensitive setting of the table or bridator DataSet. When it is False, the codes "ab1"
            ' and "AB1" count as duplicates.
            dcCodice = New System.Data.DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The length check runs when the value is assigned, before uniqueness is tested. So an
            ' eleven-character code fails even if no other row holds it. Counting from FLAG,
            ' Codice sits at ordinal 4.
            dcCodice.MaxLength = 10
            ' The "PK" entry is only metadata in the column's ExtendedProperties collection and
            ' creates no key, index or constraint by itself. Any code that reads this property
            ' sees a marker here, while the table's real key comes from the constraint at the end
            ' of this method.
            dcCodice.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodice)

            ' Descrizione, at ordinal 5, is the last String column. Every column added after it is
            ' either Decimal or the Int32 identity.
            dcDescrizione = New System.Data.DataColumn("Descrizione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A description of 51 characters is refused on assignment. One of exactly 50 is stored
            ' unchanged.
            dcDescrizione.MaxLength = 50
            ' Descrizione carries the same "PK" marker as Codice, but the unique constraint built
            ' at the end names only Codice. As a result, the table itself accepts two rows with
            ' the same description and lets the column stay DBNull.
            dcDescrizione.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcDescrizione)

            ' S_Base, at ordinal 6, opens the Decimal columns. MaxLength is not set, and it has no
            ' effect on non-String columns. Decimal keeps exact base-10 values, so 0.1 plus 0.2
            ' stored here reads back as exactly 0.3. A new row holds DBNull.Value until the column
            ' is set, and CDec(row("S_Base")) on such a row throws InvalidCastException.
            dcS_Base = New System.Data.DataColumn("S_Base", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_Base)

            ' E_Base, at ordinal 7, matches S_Base by name. The table stores the two side by side
            ' and computes neither from the other.
            dcE_Base = New System.Data.DataColumn("E_Base", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_Base)

            ' The third constructor argument is Nothing, so this column and all the Imp columns
            ' that follow have no Expression and are plain storage that the table never derives.
            ' MappingType.Element makes each of these columns an XML child element of its row when
            ' the DataSet is written as XML.
            dcImpQuadroCompilato = New System.Data.DataColumn("ImpQuadroCompilato", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpQuadroCompilato)

            ' ImpStudi has no built-in link to the S_Studi or E_Studi columns further down. Any
            ' agreement between them has to be kept by whoever writes the row.
            dcImpStudi = New System.Data.DataColumn("ImpStudi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpStudi)

            ' Filler01 is an ordinary nullable Decimal placed between ImpStudi and ImpIresIAcc.
            ' Removing it would shift every later column down by one ordinal, which breaks
            ' positional reads even when no code refers to the column by name.
            dcFiller01 = New System.Data.DataColumn("Filler01", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller01)

            ' The IAcc and IIAcc columns come in adjacent pairs, here and in the pairs that
            ' follow. They are independent values, and the schema keeps no sum or ordering between
            ' the two halves of a pair.
            dcImpIresIAcc = New System.Data.DataColumn("ImpIresIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpIresIAcc)

            dcImpIresIIAcc = New System.Data.DataColumn("ImpIresIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpIresIIAcc)

            dcImpIrapIAcc = New System.Data.DataColumn("ImpIrapIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpIrapIAcc)

            dcImpIrapIIAcc = New System.Data.DataColumn("ImpIrapIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpIrapIIAcc)

            dcImpMaggIresIAcc = New System.Data.DataColumn("ImpMaggIresIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpMaggIresIAcc)

            dcImpMaggIresIIAcc = New System.Data.DataColumn("ImpMaggIresIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpMaggIresIIAcc)

            dcImpEticaIAcc = New System.Data.DataColumn("ImpEticaIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpEticaIAcc)

            dcImpEticaIIAcc = New System.Data.DataColumn("ImpEticaIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpEticaIIAcc)

            dcImpRedEstIAcc = New System.Data.DataColumn("ImpRedEstIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpRedEstIAcc)

            dcImpRedEstIIAcc = New System.Data.DataColumn("ImpRedEstIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpRedEstIIAcc)

            ' ImpQuadroCompCNM and ImpQuadroCompilato are separate columns added at different
            ' positions. Setting one leaves the other untouched.
            dcImpQuadroCompCNM = New System.Data.DataColumn("ImpQuadroCompCNM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpQuadroCompCNM)

            dcImpConsolidato = New System.Data.DataColumn("ImpConsolidato", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpConsolidato)

            dcImpTrust = New System.Data.DataColumn("ImpTrust", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpTrust)

            dcImpTrasparenza = New System.Data.DataColumn("ImpTrasparenza", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpTrasparenza)

            ' Filler02 and Filler03 are two adjacent placeholders like Filler01. Their positions
            ' count toward the ordinal of ImpInvioDichRedd and of every column after it.
            dcFiller02 = New System.Data.DataColumn("Filler02", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller02)

            dcFiller03 = New System.Data.DataColumn("Filler03", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFiller03)

            ' ImpInvioDichRedd and ImpInvioDichIrap are added here, while ImpInvioDichCNM only
            ' appears after both band sets. Code that treats the three as a block cannot reach
            ' them by consecutive ordinals.
            dcImpInvioDichRedd = New System.Data.DataColumn("ImpInvioDichRedd", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpInvioDichRedd)

            dcImpInvioDichIrap = New System.Data.DataColumn("ImpInvioDichIrap", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpInvioDichIrap)

            ' The N1 to N6 bands each add five Decimal columns in the fixed order Da, A, Minimo,
            ' Massimo, Perc. This gives a stride of five: N2_Da is five ordinals after N1_Da and
            ' N3_Da is ten. Perc is a plain Decimal, so the table does not fix how a percentage is
            ' scaled when stored.
            dcN1_Da = New System.Data.DataColumn("N1_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_Da)

            dcN1_A = New System.Data.DataColumn("N1_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_A)

            dcN1_Minimo = New System.Data.DataColumn("N1_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_Minimo)

            dcN1_Massimo = New System.Data.DataColumn("N1_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_Massimo)

            dcN1_Perc = New System.Data.DataColumn("N1_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_Perc)

            ' N2 copies the N1 layout exactly. Adding a column to one band but not to the others
            ' would break any code that walks the bands by a fixed stride of five.
            dcN2_Da = New System.Data.DataColumn("N2_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_Da)

            dcN2_A = New System.Data.DataColumn("N2_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_A)

            dcN2_Minimo = New System.Data.DataColumn("N2_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_Minimo)

            dcN2_Massimo = New System.Data.DataColumn("N2_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_Massimo)

            dcN2_Perc = New System.Data.DataColumn("N2_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_Perc)

            dcN3_Da = New System.Data.DataColumn("N3_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_Da)

            dcN3_A = New System.Data.DataColumn("N3_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_A)

            dcN3_Minimo = New System.Data.DataColumn("N3_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_Minimo)

            dcN3_Massimo = New System.Data.DataColumn("N3_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_Massimo)

            dcN3_Perc = New System.Data.DataColumn("N3_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_Perc)

            ' N4 keeps the same five-column order, so N4_Perc is still four positions after N4_Da.
            dcN4_Da = New System.Data.DataColumn("N4_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_Da)

            dcN4_A = New System.Data.DataColumn("N4_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_A)

            dcN4_Minimo = New System.Data.DataColumn("N4_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_Minimo)

            dcN4_Massimo = New System.Data.DataColumn("N4_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_Massimo)

            dcN4_Perc = New System.Data.DataColumn("N4_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_Perc)

            dcN5_Da = New System.Data.DataColumn("N5_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_Da)

            dcN5_A = New System.Data.DataColumn("N5_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_A)

            dcN5_Minimo = New System.Data.DataColumn("N5_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_Minimo)

            dcN5_Massimo = New System.Data.DataColumn("N5_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_Massimo)

            dcN5_Perc = New System.Data.DataColumn("N5_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_Perc)

            ' N6 is the last band of the first set. The S_ group begins directly after N6_Perc,
            ' with no separating column.
            dcN6_Da = New System.Data.DataColumn("N6_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_Da)

            dcN6_A = New System.Data.DataColumn("N6_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_A)

            dcN6_Minimo = New System.Data.DataColumn("N6_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_Minimo)

            dcN6_Massimo = New System.Data.DataColumn("N6_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_Massimo)

            dcN6_Perc = New System.Data.DataColumn("N6_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_Perc)

            ' The S_ group has one Decimal column per two-letter suffix. The suffixes are not in
            ' alphabetical order, so a column's ordinal cannot be worked out from bridator suffix.
            dcS_IC = New System.Data.DataColumn("S_IC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' S_IC opens the S_ group. Each S_ column is a nullable Decimal like S_Base. Several
            ' suffixes have no E_ partner, for example S_IC and S_RJ, so code that pairs S_ and E_
            ' columns by suffix has to handle a missing partner.
            MyBase.Columns.Add(dcS_IC)

            dcS_RF = New System.Data.DataColumn("S_RF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RF)

            dcS_TR = New System.Data.DataColumn("S_TR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_TR)

            dcS_OP = New System.Data.DataColumn("S_OP", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_OP)

            dcS_RJ = New System.Data.DataColumn("S_RJ", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RJ)

            dcS_TN = New System.Data.DataColumn("S_TN", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_TN)

            dcS_GN = New System.Data.DataColumn("S_GN", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_GN)

            dcS_GC = New System.Data.DataColumn("S_GC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_GC)

            dcS_PN = New System.Data.DataColumn("S_PN", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_PN)

            dcS_CE = New System.Data.DataColumn("S_CE", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_CE)

            dcS_RI = New System.Data.DataColumn("S_RI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RI)

            dcS_RM = New System.Data.DataColumn("S_RM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RM)

            dcS_RQ = New System.Data.DataColumn("S_RQ", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RQ)

            dcS_RU = New System.Data.DataColumn("S_RU", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RU)

            dcS_RV = New System.Data.DataColumn("S_RV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RV)

            dcS_RK = New System.Data.DataColumn("S_RK", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RK)

            dcS_RO = New System.Data.DataColumn("S_RO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RO)

            dcS_RS = New System.Data.DataColumn("S_RS", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RS)

            dcS_RZ = New System.Data.DataColumn("S_RZ", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RZ)

            ' S_FC falls between S_RZ and S_RX in this group. It is one concrete case showing that
            ' ordinals inside the S_ group cannot be inferred from the letters of the suffix.
            dcS_FC = New System.Data.DataColumn("S_FC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_FC)

            dcS_RX = New System.Data.DataColumn("S_RX", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RX)

            dcS_AC = New System.Data.DataColumn("S_AC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_AC)

            dcS_NF = New System.Data.DataColumn("S_NF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_NF)

            dcS_NR = New System.Data.DataColumn("S_NR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_NR)

            dcS_NX = New System.Data.DataColumn("S_NX", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_NX)

            dcS_NI = New System.Data.DataColumn("S_NI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_NI)

            dcS_MF = New System.Data.DataColumn("S_MF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_MF)

            dcS_MR = New System.Data.DataColumn("S_MR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_MR)

            dcS_MX = New System.Data.DataColumn("S_MX", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_MX)

            dcS_CN = New System.Data.DataColumn("S_CN", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_CN)

            dcS_CS = New System.Data.DataColumn("S_CS", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_CS)

            ' S_RA and S_RB appear late in the S_ group, while E_RA and E_RB are the third and
            ' fourth E_ columns. So an S_ column and its E_ namesake do not share a relative
            ' position within their groups.
            dcS_RA = New System.Data.DataColumn("S_RA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RA)

            dcS_RB = New System.Data.DataColumn("S_RB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RB)

            dcS_RH = New System.Data.DataColumn("S_RH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RH)

            dcS_RT = New System.Data.DataColumn("S_RT", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RT)

            dcS_RL = New System.Data.DataColumn("S_RL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RL)

            dcS_NE = New System.Data.DataColumn("S_NE", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_NE)

            dcS_ME = New System.Data.DataColumn("S_ME", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_ME)

            dcS_CC = New System.Data.DataColumn("S_CC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_CC)

            dcS_CK = New System.Data.DataColumn("S_CK", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_CK)

            dcS_NC = New System.Data.DataColumn("S_NC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_NC)

            dcS_MC = New System.Data.DataColumn("S_MC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_MC)

            dcS_DI = New System.Data.DataColumn("S_DI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_DI)

            dcS_VO = New System.Data.DataColumn("S_VO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_VO)

            dcS_IS = New System.Data.DataColumn("S_IS", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_IS)

            dcS_IR = New System.Data.DataColumn("S_IR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_IR)

            dcS_RN = New System.Data.DataColumn("S_RN", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_RN)

            ' S_Studi closes the S_ group with a word suffix instead of two letters. Code that
            ' picks S_ columns by a two-letter pattern would miss it. Code using the prefix alone
            ' would also catch S_Base, which sits far earlier at ordinal 6.
            dcS_Studi = New System.Data.DataColumn("S_Studi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS_Studi)

            ' The E_ group starts at E_IE, a suffix with no S_ counterpart, and follows its own
            ' order. E_IK is another suffix that exists only in this group.
            dcE_IE = New System.Data.DataColumn("E_IE", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_IE)

            dcE_IK = New System.Data.DataColumn("E_IK", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_IK)

            dcE_RA = New System.Data.DataColumn("E_RA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RA)

            dcE_RB = New System.Data.DataColumn("E_RB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RB)

            dcE_CE = New System.Data.DataColumn("E_CE", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_CE)

            dcE_TR = New System.Data.DataColumn("E_TR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_TR)

            dcE_RC = New System.Data.DataColumn("E_RC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RC)

            dcE_RD = New System.Data.DataColumn("E_RD", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RD)

            dcE_RE = New System.Data.DataColumn("E_RE", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RE)

            dcE_RF = New System.Data.DataColumn("E_RF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RF)

            dcE_RG = New System.Data.DataColumn("E_RG", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RG)

            ' E_RS is placed between E_RG and E_RH, which is a different neighbourhood from S_RS
            ' in the S_ group. Position-based copying between the groups would pair the wrong
            ' columns here.
            dcE_RS = New System.Data.DataColumn("E_RS", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RS)

            dcE_RH = New System.Data.DataColumn("E_RH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RH)

            dcE_RI = New System.Data.DataColumn("E_RI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RI)

            dcE_RK = New System.Data.DataColumn("E_RK", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RK)

            dcE_RL = New System.Data.DataColumn("E_RL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RL)

            dcE_RM = New System.Data.DataColumn("E_RM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RM)

            dcE_RO = New System.Data.DataColumn("E_RO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RO)

            dcE_RQ = New System.Data.DataColumn("E_RQ", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RQ)

            dcE_RT = New System.Data.DataColumn("E_RT", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RT)

            dcE_RU = New System.Data.DataColumn("E_RU", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RU)

            dcE_RX = New System.Data.DataColumn("E_RX", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RX)

            dcE_RW = New System.Data.DataColumn("E_RW", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RW)

            dcE_RZ = New System.Data.DataColumn("E_RZ", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RZ)

            dcE_FC = New System.Data.DataColumn("E_FC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_FC)

            dcE_AC = New System.Data.DataColumn("E_AC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_AC)

            dcE_PN = New System.Data.DataColumn("E_PN", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_PN)

            dcE_DI = New System.Data.DataColumn("E_DI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_DI)

            dcE_VO = New System.Data.DataColumn("E_VO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_VO)

            dcE_OP = New System.Data.DataColumn("E_OP", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_OP)

            dcE_IS = New System.Data.DataColumn("E_IS", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_IS)

            dcE_IR = New System.Data.DataColumn("E_IR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_IR)

            dcE_RN = New System.Data.DataColumn("E_RN", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_RN)

            ' E_Studi ends the E_ group just as S_Studi ends the S_ group. The unprefixed RA
            ' column follows immediately.
            dcE_Studi = New System.Data.DataColumn("E_Studi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcE_Studi)

            ' RA, RB, RH, RL, RM, RO, RW and Soci form a set that reappears right after with a
            ' Fra_ prefix in the same order. MaxComp sits between RB and RH in this set and has no
            ' Fra_ counterpart.
            dcRA = New System.Data.DataColumn("RA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRA)

            dcRB = New System.Data.DataColumn("RB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRB)

            ' MaxComp is a nullable Decimal. The table never compares it with any other column, so
            ' a value of any size is stored unchanged.
            dcMaxComp = New System.Data.DataColumn("MaxComp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMaxComp)

            dcRH = New System.Data.DataColumn("RH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRH)

            dcRL = New System.Data.DataColumn("RL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRL)

            dcRM = New System.Data.DataColumn("RM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRM)

            dcRO = New System.Data.DataColumn("RO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRO)

            dcRW = New System.Data.DataColumn("RW", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRW)

            ' Soci ends the unprefixed set. Its Fra_ partner, Fra_Soci, is the last column before
            ' the second band set.
            dcSoci = New System.Data.DataColumn("Soci", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSoci)

            ' Because MaxComp appears only in the first set, the offsets between partners differ.
            ' Fra_RA is nine ordinals after RA and Fra_RB nine after RB, but Fra_RH is eight after
            ' RH. Pairing the two sets by one fixed offset would go wrong from RH onward.
            dcFra_RA = New System.Data.DataColumn("Fra_RA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFra_RA)

            dcFra_RB = New System.Data.DataColumn("Fra_RB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFra_RB)

            dcFra_RH = New System.Data.DataColumn("Fra_RH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFra_RH)

            dcFra_RL = New System.Data.DataColumn("Fra_RL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFra_RL)

            dcFra_RM = New System.Data.DataColumn("Fra_RM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFra_RM)

            dcFra_RO = New System.Data.DataColumn("Fra_RO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFra_RO)

            dcFra_RW = New System.Data.DataColumn("Fra_RW", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFra_RW)

            ' Fra_Soci closes the Fra_ set. The next column starts the second band set, so the two
            ' band sets are far apart in ordinal terms.
            dcFra_Soci = New System.Data.DataColumn("Fra_Soci", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFra_Soci)

            ' This is a second set of six bands, N1_E to N6_E, with the same five columns in the
            ' same order as N1 to N6. Bridator values are independent of the first set, and the table
            ' again checks neither order, overlap nor nulls within a band.
            dcN1_E_Da = New System.Data.DataColumn("N1_E_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_E_Da)

            dcN1_E_A = New System.Data.DataColumn("N1_E_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_E_A)

            dcN1_E_Minimo = New System.Data.DataColumn("N1_E_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_E_Minimo)

            dcN1_E_Massimo = New System.Data.DataColumn("N1_E_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_E_Massimo)

            dcN1_E_Perc = New System.Data.DataColumn("N1_E_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN1_E_Perc)

            ' N2_E_Da is five ordinals after N1_E_Da. This is the same stride as in the first set,
            ' although the two sets start at unrelated positions.
            dcN2_E_Da = New System.Data.DataColumn("N2_E_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_E_Da)

            dcN2_E_A = New System.Data.DataColumn("N2_E_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_E_A)

            dcN2_E_Minimo = New System.Data.DataColumn("N2_E_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_E_Minimo)

            dcN2_E_Massimo = New System.Data.DataColumn("N2_E_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_E_Massimo)

            dcN2_E_Perc = New System.Data.DataColumn("N2_E_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN2_E_Perc)

            dcN3_E_Da = New System.Data.DataColumn("N3_E_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_E_Da)

            dcN3_E_A = New System.Data.DataColumn("N3_E_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_E_A)

            dcN3_E_Minimo = New System.Data.DataColumn("N3_E_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_E_Minimo)

            dcN3_E_Massimo = New System.Data.DataColumn("N3_E_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_E_Massimo)

            dcN3_E_Perc = New System.Data.DataColumn("N3_E_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN3_E_Perc)

            dcN4_E_Da = New System.Data.DataColumn("N4_E_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_E_Da)

            dcN4_E_A = New System.Data.DataColumn("N4_E_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_E_A)

            dcN4_E_Minimo = New System.Data.DataColumn("N4_E_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_E_Minimo)

            dcN4_E_Massimo = New System.Data.DataColumn("N4_E_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_E_Massimo)

            dcN4_E_Perc = New System.Data.DataColumn("N4_E_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN4_E_Perc)

            dcN5_E_Da = New System.Data.DataColumn("N5_E_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_E_Da)

            dcN5_E_A = New System.Data.DataColumn("N5_E_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_E_A)

            dcN5_E_Minimo = New System.Data.DataColumn("N5_E_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_E_Minimo)

            dcN5_E_Massimo = New System.Data.DataColumn("N5_E_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_E_Massimo)

            dcN5_E_Perc = New System.Data.DataColumn("N5_E_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN5_E_Perc)

            dcN6_E_Da = New System.Data.DataColumn("N6_E_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_E_Da)

            dcN6_E_A = New System.Data.DataColumn("N6_E_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_E_A)

            dcN6_E_Minimo = New System.Data.DataColumn("N6_E_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_E_Minimo)

            dcN6_E_Massimo = New System.Data.DataColumn("N6_E_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_E_Massimo)

            ' N6_E_Perc ends the second band set. Every column after it is appended at the tail
            ' rather than placed next to related columns near the top.
            dcN6_E_Perc = New System.Data.DataColumn("N6_E_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcN6_E_Perc)

            ' ImpInvioDichCNM is added here, well away from the other ImpInvioDich columns. Any
            ' positional loader has to expect it at this late slot.
            dcImpInvioDichCNM = New System.Data.DataColumn("ImpInvioDichCNM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpInvioDichCNM)

            ' ImpAddIresIAcc and ImpAddIresIIAcc, then the IVAFE and IVIE pairs, follow the same
            ' I/II pattern as the earlier Imp pairs. Because they come after the band sets, not
            ' every I/II pair is contiguous with the others.
            dcImpAddIresIAcc = New System.Data.DataColumn("ImpAddIresIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpAddIresIAcc)

            dcImpAddIresIIAcc = New System.Data.DataColumn("ImpAddIresIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpAddIresIIAcc)

            dcImpIVAFEIAcc = New System.Data.DataColumn("ImpIVAFEIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpIVAFEIAcc)

            dcImpIVAFEIIAcc = New System.Data.DataColumn("ImpIVAFEIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpIVAFEIIAcc)

            dcImpIVIEIAcc = New System.Data.DataColumn("ImpIVIEIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpIVIEIAcc)

            dcImpIVIEIIAcc = New System.Data.DataColumn("ImpIVIEIIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' ImpIVIEIIAcc is the last data column. Sys_Identity is added after it, so the
            ' identity column does not shift any data column's ordinal.
            MyBase.Columns.Add(dcImpIVIEIIAcc)

            ' Sys_Identity is an Int32 auto-number added as the last column, after every data
            ' column. With seed 1 and step 1, the first row added to an empty table gets 1, the
            ' next gets 2, and so on. Numbers are not reused: after rows 1, 2 and 3 are added and
            ' row 3 is deleted, the next new row gets 4. Because AutoIncrement fills the value,
            ' AllowDBNull = False does not force callers to set it. A row that arrives with bridator
            ' own value keeps that value.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            ' The identity is not part of the key. Rows can be told apart locally by Sys_Identity,
            ' but lookups through the primary key use Codice alone.
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)


            ' The constraint comes after all the Columns.Add calls because a UniqueConstraint
            ' needs its column to already belong to this table. If it were created earlier, Add
            ' would fail. Passing True as the last argument makes it the primary key, which sets
            ' the table's PrimaryKey to Codice and lets Rows.Find("A1") look a row up by code.
            ' Adding another constraint named Uqc760_166 throws DuplicateNameException, and adding
            ' a second primary key to a table that already has one is refused.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_166", New System.Data.DataColumn() {dcCodice}, True))

        End Sub
#End Region

    End Class

#End Region

End Class
