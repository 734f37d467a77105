Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X801AnagraDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Builds every column of the table, one per field of the transferred record, in record
        ''' order. Each column gets the same five extended properties: ExtTipoCampoOrg (type
        ''' code), ExtLenCampoOrg (width), ExtLenDec, ExtTipoValidita and ExtDescrizioneOrg
        ''' (label). A column's Columns index follows the order of the Add calls here, so
        ''' inserting or moving a block shifts every later index. The method can run only once
        ''' per table: a second run fails because Columns.Add raises DuplicateNameException for
        ''' a name that is already present. ExtLenDec is 2 and ExtTipoValidita is 0 on every
        ''' column, including strings, dates and booleans, so neither value tells column kinds
        ''' apart.
        ''' </summary>
        Private Sub InitClass()

            ' A Nothing expression makes this a stored column rather than a computed one, and
            ' MappingType.Element makes WriteXml write it as a child element; every column
            ' below is built the same way. This is the only column with type code 0 and width
            ' 0, and it sets no MaxLength, so bridator string length is unlimited (MaxLength stays
            ' -1). Bridator label is the title of the master-data record rather than the name of a
            ' single field.
            dcX801_DB7602023TCO = New DataColumn("X801_DB7602023TCO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ExtendedProperties is a PropertyCollection, a Hashtable keyed by these strings with
            ' ordinary case-sensitive matching. A reader must ask for "ExtTipoCampoOrg" spelled
            ' exactly as here, because a misspelt key reads back Nothing instead of failing.
            ' Adding a key that a column already has raises ArgumentException, so each of the five
            ' keys can be added only once per column.
            dcX801_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            ' The numeric literals are stored boxed as Integer. Reading them back with CInt or
            ' Convert.ToInt32 works, but DirectCast to Short, Long or Decimal throws
            ' InvalidCastException because the boxed type is Integer. The same holds for the width
            ' and type code on every column below.
            dcX801_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            ' On this column the recorded width is 0 while ExtLenDec is 2. A figure derived from
            ' the two, such as width minus decimals, comes out negative here (0 - 2 = -2), so
            ' anything that computes with these properties has to treat this first column as a
            ' separate case.
            dcX801_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' ExtDescrizioneOrg holds the label as plain data and does not feed
            ' DataColumn.Caption, which stays equal to ColumnName. A grid bound to this table
            ' therefore shows "X801_DB7602023TCO" and not this title, unless a caller copies the
            ' label into Caption.
            dcX801_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "ANAGRAFICA SC/ENC (Contabilita')")
            ' Columns.Add gives the column an Ordinal equal to the number of columns already
            ' present. Counting from an empty column set, this column is ordinal 0 and each later
            ' Add takes the next number, ending at 165 for X801_TelefonoInc5, which makes 166
            ' columns. If the table already held rows, each of them gets DBNull, or the
            ' DefaultValue where one is set, in the new column.
            Me.Columns.Add(dcX801_DB7602023TCO)

            ' X801_FLAG is the only column with type code 1. It holds the one-character record
            ' identifier.
            dcX801_FLAG = New DataColumn("X801_FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The check is on length only. An empty string (length 0) and a single character both
            ' pass, while a two-character value raises ArgumentException at assignment.
            dcX801_FLAG.MaxLength = 1
            dcX801_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            dcX801_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' This label is the only place in the table that records what the column means. To
            ' read it you need the column object, for example
            ' Me.Columns("X801_FLAG").ExtendedProperties("ExtDescrizioneOrg").
            dcX801_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            ' X801_FLAG is ordinal 1. A positional read such as row(1) reaches it only while the
            ' title column stays first, so reordering the Add calls silently redirects index-based
            ' access.
            Me.Columns.Add(dcX801_FLAG)

            ' A two-character string labelled KEY. Like the other key parts, it allows DBNull
            ' and has no uniqueness constraint.
            dcX801_Chiave = New DataColumn("X801_Chiave", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' "AB" fits and "ABC" raises ArgumentException. Because AllowDBNull stays True,
            ' DBNull.Value is accepted as well, so an absent KEY and a blank one ("") are two
            ' different stored states.
            dcX801_Chiave.MaxLength = 2
            dcX801_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            ' X801_Chiave is ordinal 2, just before the first CHIAVE-labelled column.
            Me.Columns.Add(dcX801_Chiave)

            ' The labels of X801_CodFis, X801_SubIns, X801_IniPer, X801_FinPer,
            ' X801_Simulazione and X801_TipoDich mark them as key parts (CHIAVE). This method
            ' sets no PrimaryKey and no unique constraint, and AllowDBNull keeps bridator default
            ' of True, so the table accepts rows with an empty key part and rows that repeat a
            ' key combination. Any one-row-per-key rule has to be checked by the caller. The
            ' width of 11 is that of an entity's codice fiscale; the person codes further down
            ' take 16.
            dcX801_CodFis = New DataColumn("X801_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' For a string column, MaxLength is enforced when a value is assigned. A string
            ' longer than 11 characters raises ArgumentException and is not truncated, so
            ' callers must cut or reject oversized input themselves. The same applies to every
            ' MaxLength below.
            dcX801_CodFis.MaxLength = 11
            dcX801_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            ' Spaces count toward MaxLength. An 11-character code read from a padded source with
            ' one trailing blank is 12 characters and throws, so input cut from fixed-width text
            ' has to be trimmed before assignment.
            dcX801_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            dcX801_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            ' With this Add, the key parts occupy consecutive ordinals: CodFis 3, SubIns 4, IniPer
            ' 5, FinPer 6, Simulazione 7, TipoDich 8. Code that reads the key by position depends
            ' on this run staying unbroken.
            Me.Columns.Add(dcX801_CodFis)

            ' A one-character key part. MaxLength 1 lets exactly one character through;
            ' anything longer throws on assignment.
            dcX801_SubIns = New DataColumn("X801_SubIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_SubIns.MaxLength = 1
            dcX801_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            ' X801_SubIns is ordinal 4. Case is not normalised, so "a" and "A" are stored as
            ' different values. A DataTable.Select filter still treats them as equal unless the
            ' table's CaseSensitive property is True.
            Me.Columns.Add(dcX801_SubIns)

            ' The original width of 8 matches the GGMMAAAA labels further down: 2 day digits +
            ' 2 month digits + 4 year digits. The table holds a DateTime, so that text form
            ' exists only outside the table. There is no default value, so an unset date reads
            ' DBNull, and converting it straight to Date throws. The same applies to every
            ' DateTime column below.
            dcX801_IniPer = New DataColumn("X801_IniPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            ' An eight-digit GGMMAAAA string cannot be assigned directly, because the column's
            ' conversion does not read that compact form and the row raises ArgumentException.
            ' Parse it first with DateTime.ParseExact(text, "ddMMyyyy",
            ' CultureInfo.InvariantCulture).
            dcX801_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            ' The stored DateTime can carry a time of day that the eight-character form lacks. A
            ' value with a time part compares unequal to the midnight value of the same day, which
            ' matters when rows are matched on this key part through Select or Find on a view.
            dcX801_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            ' DateTimeMode is left at its default, UnspecifiedLocal. WriteXml therefore writes
            ' these dates with the local machine's UTC offset, and ReadXml on a machine in another
            ' time zone can shift the time of day and, near midnight, the day itself.
            dcX801_IniPer.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            ' X801_IniPer is ordinal 5. When the value is DBNull, WriteXml writes no element for
            ' it at all, so a reader of that XML sees a missing element and not an empty one.
            Me.Columns.Add(dcX801_IniPer)

            ' Nothing in the table requires X801_FinPer to fall on or after X801_IniPer; a
            ' reversed pair is stored as given.
            dcX801_FinPer = New DataColumn("X801_FinPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            ' Like X801_IniPer, this column records a width of 8 for the textual form; the stored
            ' DateTime has no length, so the 8 is used only by code that reads ExtLenCampoOrg.
            dcX801_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_FinPer.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            ' X801_FinPer is ordinal 6.
            Me.Columns.Add(dcX801_FinPer)

            ' The label asks for an X mark, but the table stores a Boolean. The original width
            ' of 1 is recorded only in ExtLenCampoOrg, so the mapping between True/False and
            ' the marked form is done outside the table. This column is also one of the key
            ' parts.
            dcX801_Simulazione = New DataColumn("X801_Simulazione", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' With DefaultValue set to False, a row from NewRow holds False here instead of
            ' DBNull. Without it, an unset mark would read DBNull and a direct Boolean
            ' conversion would throw. Every Boolean column below sets the same default.
            ' Decimal, DateTime and string columns set none and start as DBNull.
            dcX801_Simulazione.DefaultValue = False
            ' A raw mark cannot go straight in. Assigning the string "X" to a Boolean column fails
            ' conversion and raises ArgumentException, while True, False and the strings "True"
            ' and "False" convert. A source mark has to be mapped first, for example text equal to
            ' "X" gives True.
            dcX801_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            ' Type code 4 with width 1 is the pair used by this and the other Boolean columns. The
            ' same pair also appears on one-character strings such as X801_SubIns and X801_SessoR,
            ' so the extended properties alone cannot tell a Boolean mark from a text field;
            ' DataType can.
            dcX801_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            ' X801_Simulazione is ordinal 7. Because of the False default, a fresh row already has
            ' this key part filled, unlike the other key parts, which start as DBNull. A row built
            ' without touching it counts as not a simulation.
            Me.Columns.Add(dcX801_Simulazione)

            ' String columns carry either type code 2 (as here and in X801_ParIva) or type
            ' code 4 (as in X801_CodFis), so the code reflects the original layout and is
            ' unrelated to the .NET type. Code that picks a conversion by ExtTipoCampoOrg
            ' therefore cannot rely on the DataType.
            dcX801_TipoDich = New DataColumn("X801_TipoDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' One character, like X801_SubIns and X801_FLAG. A value such as "10" is two
            ' characters and is rejected, even if the source treats it as one code.
            dcX801_TipoDich.MaxLength = 1
            dcX801_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            ' X801_TipoDich is ordinal 8 and is the last of the key parts.
            Me.Columns.Add(dcX801_TipoDich)

            ' This Decimal column sets no MaxLength. The .NET MaxLength setter accepts a
            ' non-negative value only on string columns, so the width of 1 exists only in
            ' ExtLenCampoOrg, and the table stores any decimal, for example 25 or 3.5. This
            ' holds for every Decimal column below. The label reads "Tipo Dichiarazione",
            ' close to that of X801_TipoDich, which is a one-character string key part. The
            ' two are separate columns, so select them by ColumnName, not by label.
            dcX801_SocEnte = New DataColumn("X801_SocEnte", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Decimal storage keeps every digit it is given. 1.239 stays 1.239 although ExtLenDec
            ' is 2, and 25 is kept although the recorded width is 1, so rounding or range checks
            ' have to be done before assignment.
            dcX801_SocEnte.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            ' In XML written by WriteXml a Decimal value uses the invariant format with a dot
            ' separator, whatever the machine's culture, so 3.5 is written as 3.5 and not 3,5.
            dcX801_SocEnte.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SocEnte.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SocEnte.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SocEnte.ExtendedProperties.Add("ExtDescrizioneOrg", "Tipo Dichiarazione")
            ' X801_SocEnte is ordinal 9. Until it is set it reads DBNull.Value, and CDec on that
            ' throws InvalidCastException. Test with IsDBNull, or read through Field(Of Decimal?),
            ' which returns Nothing.
            Me.Columns.Add(dcX801_SocEnte)

            ' X801_EntiPubblici is a Boolean mark at ordinal 10. With the False default set below,
            ' it reads DBNull only if a caller stores DBNull.Value explicitly, which AllowDBNull
            ' still permits, so a reader converting with CBool should still expect that case.
            dcX801_EntiPubblici = New DataColumn("X801_EntiPubblici", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX801_EntiPubblici.DefaultValue = False
            dcX801_EntiPubblici.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_EntiPubblici.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_EntiPubblici.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_EntiPubblici.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' The "(X)" in the label names the mark of the source form. The table holds True or
            ' False, and WriteXml writes them as the lowercase text "true" and "false".
            dcX801_EntiPubblici.ExtendedProperties.Add("ExtDescrizioneOrg", "Mod. IRAP Ammin./Enti pubblici (X)")
            Me.Columns.Add(dcX801_EntiPubblici)

            ' Per bridator label, this 12-character field is used only during transfer.
            dcX801_CodAnaEvol = New DataColumn("X801_CodAnaEvol", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' For each string column after the title column, MaxLength is set to the same number
            ' as ExtLenCampoOrg. Changing one of the two without the other lets the enforced limit
            ' and the recorded width disagree.
            dcX801_CodAnaEvol.MaxLength = 12
            dcX801_CodAnaEvol.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodAnaEvol.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX801_CodAnaEvol.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodAnaEvol.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodAnaEvol.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER (UTILIZZATO SOLO PER TRASF.")
            ' X801_CodAnaEvol is ordinal 11. Twelve characters pass and a thirteenth raises
            ' ArgumentException.
            Me.Columns.Add(dcX801_CodAnaEvol)

            ' X801_ParIva has the same width of 11 as X801_CodFis but type code 2 instead of
            ' 4. The two are kept separately, and nothing here requires them to match.
            dcX801_ParIva = New DataColumn("X801_ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Held as a string, an 11-digit number starting with zero keeps all 11 characters.
            ' That is not the case for the Decimal columns X801_FisFus and X801_CodFisSocDic_IRAP,
            ' which also record width 11.
            dcX801_ParIva.MaxLength = 11
            dcX801_ParIva.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_ParIva.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            dcX801_ParIva.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ParIva.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ParIva.ExtendedProperties.Add("ExtDescrizioneOrg", "Partita Iva")
            ' X801_ParIva is ordinal 12.
            Me.Columns.Add(dcX801_ParIva)

            ' The name is split over two lines of 60 characters each, 120 in all. MaxLength
            ' throws rather than wrapping, so a longer name must be divided between
            ' X801_Denom1 and X801_Denom2 before assignment.
            dcX801_Denom1 = New DataColumn("X801_Denom1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Worked split: a 75-character name gives its first 60 characters to X801_Denom1 and
            ' the remaining 15 to X801_Denom2. A cut at exactly 60 can fall inside a word; the
            ' column does no word wrapping.
            dcX801_Denom1.MaxLength = 60
            dcX801_Denom1.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Denom1.ExtendedProperties.Add("ExtLenCampoOrg", 60)
            dcX801_Denom1.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Denom1.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Denom1.ExtendedProperties.Add("ExtDescrizioneOrg", "Denominazione rigo 1")
            ' X801_Denom1 is ordinal 13 and X801_Denom2 follows at 14, so the two lines of the
            ' name sit next to each other in column order.
            Me.Columns.Add(dcX801_Denom1)

            ' The same 60-character limit as the first line. A name of 121 characters or more
            ' leaves at least one character that neither column can hold, so the caller has to
            ' shorten it before splitting.
            dcX801_Denom2 = New DataColumn("X801_Denom2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Denom2.MaxLength = 60
            dcX801_Denom2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_Denom2.ExtendedProperties.Add("ExtLenCampoOrg", 60)
            dcX801_Denom2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Denom2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Denom2.ExtendedProperties.Add("ExtDescrizioneOrg", "Denominazione rigo 2")
            ' With this Add the two name lines occupy ordinals 13 and 14, 60 + 60 = 120 characters
            ' of recorded width.
            Me.Columns.Add(dcX801_Denom2)

            ' X801_Filler01 to X801_Filler04 have widths 4, 10, 4 and 10, the same as the
            ' prefix/number pairs further down, but their label is only FILLER.
            dcX801_Filler01 = New DataColumn("X801_Filler01", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' X801_Filler01 to X801_Filler04 take ordinals 15 to 18. Despite the FILLER label they
            ' are ordinary string columns that accept any text up to their length.
            dcX801_Filler01.MaxLength = 4
            dcX801_Filler01.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler01.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler01.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler01.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler01.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            ' X801_Filler01 is ordinal 15.
            Me.Columns.Add(dcX801_Filler01)

            ' Ten characters, like X801_Filler06 and the other number halves. The value is text,
            ' so separators such as spaces or dashes count toward the 10.
            dcX801_Filler02 = New DataColumn("X801_Filler02", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler02.MaxLength = 10
            dcX801_Filler02.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler02.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX801_Filler02.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler02.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler02.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            ' X801_Filler02 is ordinal 16.
            Me.Columns.Add(dcX801_Filler02)

            ' Four characters, the same width as the prefix halves further down.
            dcX801_Filler03 = New DataColumn("X801_Filler03", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler03.MaxLength = 4
            dcX801_Filler03.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler03.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler03.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler03.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler03.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            ' X801_Filler03 is ordinal 17.
            Me.Columns.Add(dcX801_Filler03)

            ' The last of the four FILLER-labelled columns, ten characters wide.
            dcX801_Filler04 = New DataColumn("X801_Filler04", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler04.MaxLength = 10
            dcX801_Filler04.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler04.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX801_Filler04.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler04.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler04.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            ' X801_Filler04 is ordinal 18. Together the four fillers record 4 + 10 + 4 + 10 = 28
            ' characters.
            Me.Columns.Add(dcX801_Filler04)

            ' The address is limited to 50 characters. The column does not check bridator format.
            dcX801_EMail = New DataColumn("X801_EMail", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' An address of 51 characters raises ArgumentException at assignment. Nothing trims or
            ' lowercases it, so two spellings of the same address differing only in case are
            ' stored apart.
            dcX801_EMail.MaxLength = 50
            dcX801_EMail.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_EMail.ExtendedProperties.Add("ExtLenCampoOrg", 50)
            dcX801_EMail.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_EMail.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_EMail.ExtendedProperties.Add("ExtDescrizioneOrg", "E-mail (Posta elettronica)")
            ' X801_EMail is ordinal 19, placed between the filler group and the registered-office
            ' block.
            Me.Columns.Add(dcX801_EMail)

            ' Per bridator label, a month and year in 6 characters: 2 month digits + 4 year digits.
            ' Unlike the real date columns it is a string, so neither the format nor the range
            ' of the month is checked.
            dcX801_VarLeg = New DataColumn("X801_VarLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is an upper bound only. A five-character value passes and is stored as
            ' given, so an exact length of 6 is not enforced. Sorted as text in month-then-year
            ' order, values compare by month before year, so string order is not date order.
            dcX801_VarLeg.MaxLength = 6
            dcX801_VarLeg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_VarLeg.ExtendedProperties.Add("ExtLenCampoOrg", 6)
            dcX801_VarLeg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarLeg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarLeg.ExtendedProperties.Add("ExtDescrizioneOrg", "Mese e Anno variaz. sede legale")
            ' X801_VarLeg is ordinal 20 and opens the registered-office block, which runs to
            ' ordinal 25.
            Me.Columns.Add(dcX801_VarLeg)

            ' The registered-office address runs X801_VarLeg, X801_CodComLeg, X801_ComLeg,
            ' X801_ProLeg, X801_CapLeg, X801_IndLeg, with widths 6 + 4 + 28 + 2 + 5 + 30 = 75.
            ' The fiscal-domicile block from X801_VarFis to X801_IndFis repeats these widths
            ' in the same order. Per bridator label this four-character code is optional, and the
            ' column accepts both an empty string and DBNull.
            dcX801_CodComLeg = New DataColumn("X801_CodComLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Four characters at most. An empty string and DBNull are both accepted, so code
            ' testing for "no code given" has to check both.
            dcX801_CodComLeg.MaxLength = 4
            dcX801_CodComLeg.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComLeg.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComLeg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComLeg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComLeg.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
            ' X801_CodComLeg is ordinal 21.
            Me.Columns.Add(dcX801_CodComLeg)

            dcX801_ComLeg = New DataColumn("X801_ComLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The town name takes up to 28 characters. A longer name raises ArgumentException
            ' instead of being shortened.
            dcX801_ComLeg.MaxLength = 28
            dcX801_ComLeg.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComLeg.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComLeg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComLeg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComLeg.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune")
            ' X801_ComLeg is ordinal 22.
            Me.Columns.Add(dcX801_ComLeg)

            ' Each Provincia field in this table takes 2 characters.
            dcX801_ProLeg = New DataColumn("X801_ProLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Two characters, with no check on letters or case. "ab" and "AB" are both stored as
            ' typed, and a DataTable.Select comparison treats them as equal unless CaseSensitive
            ' is True.
            dcX801_ProLeg.MaxLength = 2
            dcX801_ProLeg.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProLeg.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProLeg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProLeg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProLeg.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia")
            ' X801_ProLeg is ordinal 23.
            Me.Columns.Add(dcX801_ProLeg)

            ' Postal codes are 5-character strings with type code 2, while the town and street
            ' fields around them use 4. Kept as strings, a code with a leading zero keeps it.
            dcX801_CapLeg = New DataColumn("X801_CapLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength checks length, not content, so five letters are accepted just as five
            ' digits are.
            dcX801_CapLeg.MaxLength = 5
            dcX801_CapLeg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CapLeg.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX801_CapLeg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CapLeg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CapLeg.ExtendedProperties.Add("ExtDescrizioneOrg", "C.a.p.")
            ' X801_CapLeg is ordinal 24.
            Me.Columns.Add(dcX801_CapLeg)

            dcX801_IndLeg = New DataColumn("X801_IndLeg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Thirty characters for street and number together; the table does not split them.
            dcX801_IndLeg.MaxLength = 30
            dcX801_IndLeg.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndLeg.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_IndLeg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndLeg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndLeg.ExtendedProperties.Add("ExtDescrizioneOrg", "Indirizzo")
            ' X801_IndLeg is ordinal 25 and closes the registered-office block.
            Me.Columns.Add(dcX801_IndLeg)

            ' This starts the fiscal-domicile address, laid out like the registered-office
            ' block above: 6 + 4 + 28 + 2 + 5 + 30 = 75.
            dcX801_VarFis = New DataColumn("X801_VarFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' X801_VarFis is ordinal 26. Each field of this block sits 6 ordinals after its
            ' registered-office twin, for example X801_ComLeg 22 and X801_ComFis 28, which lets
            ' code map one block onto the other by offset.
            dcX801_VarFis.MaxLength = 6
            dcX801_VarFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_VarFis.ExtendedProperties.Add("ExtLenCampoOrg", 6)
            dcX801_VarFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarFis.ExtendedProperties.Add("ExtDescrizioneOrg", "Mese e Anno variaz. dom. fiscale")
            ' The same six-character month and year text as X801_VarLeg, with the same lack of
            ' format checks.
            Me.Columns.Add(dcX801_VarFis)

            ' Optional like X801_CodComLeg: empty string and DBNull are both valid stored states.
            dcX801_CodComFis = New DataColumn("X801_CodComFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComFis.MaxLength = 4
            dcX801_CodComFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComFis.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComFis.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
            ' X801_CodComFis is ordinal 27.
            Me.Columns.Add(dcX801_CodComFis)

            ' Twenty-eight characters at most, as for X801_ComLeg.
            dcX801_ComFis = New DataColumn("X801_ComFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComFis.MaxLength = 28
            dcX801_ComFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComFis.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComFis.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune")
            ' X801_ComFis is ordinal 28.
            Me.Columns.Add(dcX801_ComFis)

            ' Two characters, matching X801_ProLeg.
            dcX801_ProFis = New DataColumn("X801_ProFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProFis.MaxLength = 2
            dcX801_ProFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProFis.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProFis.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia")
            ' X801_ProFis is ordinal 29.
            Me.Columns.Add(dcX801_ProFis)

            ' Five characters stored as text, as in the registered-office block.
            dcX801_CapFis = New DataColumn("X801_CapFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CapFis.MaxLength = 5
            dcX801_CapFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CapFis.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX801_CapFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CapFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CapFis.ExtendedProperties.Add("ExtDescrizioneOrg", "C.a.p.")
            ' X801_CapFis is ordinal 30.
            Me.Columns.Add(dcX801_CapFis)

            ' Thirty characters, matching X801_IndLeg.
            dcX801_IndFis = New DataColumn("X801_IndFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_IndFis.MaxLength = 30
            dcX801_IndFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndFis.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_IndFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndFis.ExtendedProperties.Add("ExtDescrizioneOrg", "Indirizzo")
            ' X801_IndFis is ordinal 31 and closes the fiscal-domicile block; the two address
            ' blocks together record 75 + 75 = 150 characters.
            Me.Columns.Add(dcX801_IndFis)

            ' A Boolean flag that defaults to False. Bridator label is reused on X801_VarResR, so
            ' only the column name distinguishes the two.
            dcX801_VarRisIrap = New DataColumn("X801_VarRisIrap", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' The False default means a new row reads as "no update requested" until a caller sets
            ' True.
            dcX801_VarRisIrap.DefaultValue = False
            dcX801_VarRisIrap.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarRisIrap.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarRisIrap.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarRisIrap.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarRisIrap.ExtendedProperties.Add("ExtDescrizioneOrg", "Barr. con X per aggiornare dati")
            ' X801_VarRisIrap is ordinal 32.
            Me.Columns.Add(dcX801_VarRisIrap)

            ' A two-character string for the region or autonomous province. The column checks
            ' length only.
            dcX801_CodReg_Irap = New DataColumn("X801_CodReg_Irap", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Two characters at most, with no list of permitted codes in the table; a
            ' one-character value is stored unpadded.
            dcX801_CodReg_Irap.MaxLength = 2
            dcX801_CodReg_Irap.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CodReg_Irap.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_CodReg_Irap.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodReg_Irap.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodReg_Irap.ExtendedProperties.Add("ExtDescrizioneOrg", "Regione o provincia autonoma")
            ' X801_CodReg_Irap is ordinal 33.
            Me.Columns.Add(dcX801_CodReg_Irap)

            ' X801_StatoPost and X801_Stato are separate Decimal fields. Per their labels, one
            ' gives the state at filing and the other the state at the end of the financial
            ' year.
            dcX801_StatoPost = New DataColumn("X801_StatoPost", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Until it is set this column reads DBNull.Value, and CDec on that throws
            ' InvalidCastException; test with IsDBNull or read through Field(Of Decimal?).
            ' X801_Stato behaves the same way.
            dcX801_StatoPost.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_StatoPost.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_StatoPost.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_StatoPost.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_StatoPost.ExtendedProperties.Add("ExtDescrizioneOrg", "Stato(alla data di pres. della dich.)")
            ' X801_StatoPost is ordinal 34.
            Me.Columns.Add(dcX801_StatoPost)

            ' The same Decimal setup as X801_StatoPost, one digit of recorded width, at the next
            ' ordinal.
            dcX801_Stato = New DataColumn("X801_Stato", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_Stato.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Stato.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_Stato.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Stato.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Stato.ExtendedProperties.Add("ExtDescrizioneOrg", "Stato(alla data di chiusura dell'es.)")
            ' X801_Stato is ordinal 35.
            Me.Columns.Add(dcX801_Stato)

            ' The legal-nature code has an original width of 2. As a Decimal column it accepts
            ' any value, including one wider than 2 digits.
            dcX801_Natura = New DataColumn("X801_Natura", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Width 2 is recorded only here. The Decimal column accepts 123 or 4.5 just as readily
            ' as a two-digit code.
            dcX801_Natura.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Natura.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_Natura.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Natura.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Natura.ExtendedProperties.Add("ExtDescrizioneOrg", "Natura Giuridica")
            ' X801_Natura is ordinal 36.
            Me.Columns.Add(dcX801_Natura)

            ' Per their labels, X801_Situaz and X801_SituazCM are both situation codes, but
            ' X801_Situaz is a one-character string and X801_SituazCM is a Decimal. A value
            ' read from one cannot be compared with the other without conversion.
            dcX801_Situaz = New DataColumn("X801_Situaz", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' One character. A two-character situation code is rejected at assignment.
            dcX801_Situaz.MaxLength = 1
            dcX801_Situaz.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Situaz.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_Situaz.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Situaz.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Situaz.ExtendedProperties.Add("ExtDescrizioneOrg", "Situazione")
            ' X801_Situaz is ordinal 37.
            Me.Columns.Add(dcX801_Situaz)

            ' Comparing across the pair: Object.Equals of the string "1" from X801_Situaz and the
            ' Decimal 1 from this column returns False, so a match needs CDec on the string or a
            ' conversion of the number to text first.
            dcX801_SituazCM = New DataColumn("X801_SituazCM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_SituazCM.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_SituazCM.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SituazCM.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SituazCM.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SituazCM.ExtendedProperties.Add("ExtDescrizioneOrg", "Situazione per modello CNM")
            ' X801_SituazCM is ordinal 38.
            Me.Columns.Add(dcX801_SituazCM)

            ' A Decimal keeps no leading zeros. A code entered as 01234567890 reads back as
            ' 1234567890, ten digits, so producing the 11-character form means left-padding with
            ' zeros to the width in ExtLenCampoOrg. Decimal's 28 or more significant digits hold
            ' any 11-digit number exactly.
            dcX801_FisFus = New DataColumn("X801_FisFus", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_FisFus.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_FisFus.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            dcX801_FisFus.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_FisFus.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_FisFus.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice fiscale in caso di fusione")
            ' X801_FisFus is ordinal 39.
            Me.Columns.Add(dcX801_FisFus)

            ' A one-digit code held as Decimal, DBNull until set, with no list of allowed values
            ' in the table.
            dcX801_EventiEcc = New DataColumn("X801_EventiEcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_EventiEcc.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_EventiEcc.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_EventiEcc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_EventiEcc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_EventiEcc.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice Eventi eccezionali")
            ' X801_EventiEcc is ordinal 40.
            Me.Columns.Add(dcX801_EventiEcc)

            ' The label lists 0/1/2/3, but the Decimal column accepts any number and reads
            ' DBNull until it is set. X801_Onlus below works the same way.
            dcX801_CanoneRAI = New DataColumn("X801_CanoneRAI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' A value of 4, or 1.5, is stored without complaint; checking against 0 to 3 falls to
            ' the caller.
            dcX801_CanoneRAI.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CanoneRAI.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_CanoneRAI.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CanoneRAI.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CanoneRAI.ExtendedProperties.Add("ExtDescrizioneOrg", "Canone RAI 0/1/2/3")
            ' X801_CanoneRAI is ordinal 41.
            Me.Columns.Add(dcX801_CanoneRAI)

            ' The same setup as X801_CanoneRAI: Decimal, width 1, DBNull until set.
            dcX801_Onlus = New DataColumn("X801_Onlus", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_Onlus.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Onlus.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_Onlus.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Onlus.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Onlus.ExtendedProperties.Add("ExtDescrizioneOrg", "Onlus 0/1/2/3")
            ' X801_Onlus is ordinal 42.
            Me.Columns.Add(dcX801_Onlus)

            ' The label gives a range of 0 to 11, which the width of 2 covers (11 takes two
            ' digits). The table itself enforces neither bound.
            dcX801_CodSetAtt = New DataColumn("X801_CodSetAtt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Both 12 and -1 are accepted, and so is 2.5, since the Decimal type bounds neither
            ' sign nor fraction.
            dcX801_CodSetAtt.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CodSetAtt.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_CodSetAtt.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodSetAtt.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodSetAtt.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice settore attivita' (0/11)")
            ' X801_CodSetAtt is ordinal 43.
            Me.Columns.Add(dcX801_CodSetAtt)

            ' A Boolean flag that defaults to False. The table stores it for any kind of
            ' entity.
            dcX801_EnteAss = New DataColumn("X801_EnteAss", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' With this default, a new row reads False, the same as an explicitly unmarked one, so
            ' the table cannot show whether the mark was ever considered.
            dcX801_EnteAss.DefaultValue = False
            dcX801_EnteAss.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_EnteAss.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_EnteAss.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_EnteAss.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_EnteAss.ExtendedProperties.Add("ExtDescrizioneOrg", "Barr. Enti associat. ex. art. 148 (X)")
            ' X801_EnteAss is ordinal 44.
            Me.Columns.Add(dcX801_EnteAss)

            ' The date of the balance sheet, financial statement or effect. It is a DateTime,
            ' and DBNull when unset.
            dcX801_DatAppBil = New DataColumn("X801_DatAppBil", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            ' Like the other DateTime columns, it takes a DateTime value or DBNull; a GGMMAAAA
            ' string must be parsed before assignment.
            dcX801_DatAppBil.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatAppBil.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatAppBil.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatAppBil.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatAppBil.ExtendedProperties.Add("ExtDescrizioneOrg", "Data bilancio/rendiconto o effetto")
            ' X801_DatAppBil is ordinal 45.
            Me.Columns.Add(dcX801_DatAppBil)

            ' The GGMMAAAA label means 2 + 2 + 4 = 8 characters, matching ExtLenCampoOrg 8.
            ' The value is held as a DateTime.
            dcX801_DatTermine = New DataColumn("X801_DatTermine", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            ' Nothing relates this date to X801_DatAppBil or to the financial-year columns; any
            ' ordering between them is left to the caller.
            dcX801_DatTermine.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatTermine.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatTermine.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatTermine.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatTermine.ExtendedProperties.Add("ExtDescrizioneOrg", "Data termine legale approv.(GGMMAAAA)")
            ' X801_DatTermine is ordinal 46.
            Me.Columns.Add(dcX801_DatTermine)

            ' The label restricts this flag to SC, but the table stores True for any row; the
            ' restriction has to be checked by the caller.
            dcX801_GrandiContr = New DataColumn("X801_GrandiContr", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' The default of False keeps the mark off for new rows whatever the row's entity type.
            dcX801_GrandiContr.DefaultValue = False
            dcX801_GrandiContr.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_GrandiContr.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_GrandiContr.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_GrandiContr.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_GrandiContr.ExtendedProperties.Add("ExtDescrizioneOrg", "Barr. Grandi Contrib. (X) (Solo SC)")
            ' X801_GrandiContr is ordinal 47, the last column before the representative's fields.
            Me.Columns.Add(dcX801_GrandiContr)

            ' This begins the representative's fields: X801_CodFisR 16, X801_CognomeR 38,
            ' X801_NomeR 20, X801_SessoR 1, X801_DatNasR 8, X801_CodComNasR 4, X801_ComNasR
            ' 28, X801_ProNasR 2. Together they take 16 + 38 + 20 + 1 + 8 + 4 + 28 + 2 = 117.
            ' Each appointee block repeats these widths for the same fields. A person's codice
            ' fiscale takes 16 characters, against 11 for X801_CodFis.
            dcX801_CodFisR = New DataColumn("X801_CodFisR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' X801_CodFisR is ordinal 48, and the representative's eight identity fields run from
            ' 48 to 55.
            dcX801_CodFisR.MaxLength = 16
            dcX801_CodFisR.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodFisR.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX801_CodFisR.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodFisR.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodFisR.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice Fiscale")
            Me.Columns.Add(dcX801_CodFisR)

            ' The surname or company name is capped at 38 characters and the first name at 20.
            ' The same caps apply in each appointee block.
            dcX801_CognomeR = New DataColumn("X801_CognomeR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Thirty-eight characters, whether the value is a surname or a company name; a longer
            ' one raises ArgumentException.
            dcX801_CognomeR.MaxLength = 38
            dcX801_CognomeR.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CognomeR.ExtendedProperties.Add("ExtLenCampoOrg", 38)
            dcX801_CognomeR.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CognomeR.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CognomeR.ExtendedProperties.Add("ExtDescrizioneOrg", "Cognome o Denominazione")
            ' X801_CognomeR is ordinal 49.
            Me.Columns.Add(dcX801_CognomeR)

            dcX801_NomeR = New DataColumn("X801_NomeR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Twenty characters at most for the first name.
            dcX801_NomeR.MaxLength = 20
            dcX801_NomeR.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_NomeR.ExtendedProperties.Add("ExtLenCampoOrg", 20)
            dcX801_NomeR.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_NomeR.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_NomeR.ExtendedProperties.Add("ExtDescrizioneOrg", "Nome")
            ' X801_NomeR is ordinal 50.
            Me.Columns.Add(dcX801_NomeR)

            ' The label says M/F, but MaxLength 1 limits only the length, so any single
            ' character is accepted.
            dcX801_SessoR = New DataColumn("X801_SessoR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A lowercase "m" is stored as typed. Select filters compare it equal to "M" unless
            ' CaseSensitive is True, while String.Equals on the raw value does not.
            dcX801_SessoR.MaxLength = 1
            dcX801_SessoR.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_SessoR.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SessoR.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SessoR.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SessoR.ExtendedProperties.Add("ExtDescrizioneOrg", "Sesso (M/F)")
            ' X801_SessoR is ordinal 51.
            Me.Columns.Add(dcX801_SessoR)

            ' The date of birth, GGMMAAAA in the original form: 2 + 2 + 4 = 8.
            dcX801_DatNasR = New DataColumn("X801_DatNasR", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            ' The birth date is held as a DateTime. Nothing checks it against X801_DatCarR or
            ' against the current date.
            dcX801_DatNasR.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatNasR.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatNasR.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatNasR.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatNasR.ExtendedProperties.Add("ExtDescrizioneOrg", "Data di nascita  (GGMMAAAA)")
            ' X801_DatNasR is ordinal 52.
            Me.Columns.Add(dcX801_DatNasR)

            dcX801_CodComNasR = New DataColumn("X801_CodComNasR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Optional four-character code: empty and DBNull are both stored as distinct values.
            dcX801_CodComNasR.MaxLength = 4
            dcX801_CodComNasR.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComNasR.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComNasR.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComNasR.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComNasR.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
            ' X801_CodComNasR is ordinal 53.
            Me.Columns.Add(dcX801_CodComNasR)

            dcX801_ComNasR = New DataColumn("X801_ComNasR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Twenty-eight characters for the town of birth, the same as the other town fields.
            dcX801_ComNasR.MaxLength = 28
            dcX801_ComNasR.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComNasR.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComNasR.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComNasR.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComNasR.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune di nascita")
            ' X801_ComNasR is ordinal 54.
            Me.Columns.Add(dcX801_ComNasR)

            dcX801_ProNasR = New DataColumn("X801_ProNasR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Two characters, as for the other Provincia columns.
            dcX801_ProNasR.MaxLength = 2
            dcX801_ProNasR.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProNasR.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProNasR.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProNasR.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProNasR.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia")
            ' X801_ProNasR is ordinal 55 and closes the 117-character identity group.
            Me.Columns.Add(dcX801_ProNasR)

            ' The label lists 1/6/8/10/13/15; the original width of 2 is needed because the
            ' codes reach 15. The Decimal column enforces neither the list nor the width.
            dcX801_CodCarR = New DataColumn("X801_CodCarR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' A value outside the listed codes, such as 7, is accepted, and so is 150, which
            ' exceeds the two-digit width.
            dcX801_CodCarR.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CodCarR.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_CodCarR.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodCarR.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodCarR.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice Carica (1/6/8/10/13/15)")
            ' X801_CodCarR is ordinal 56, directly after the identity group.
            Me.Columns.Add(dcX801_CodCarR)

            ' The start date of the appointment, in the same 8-character day-month-year form
            ' as the other dates.
            dcX801_DatCarR = New DataColumn("X801_DatCarR", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            ' A DateTime, DBNull until set, and parsed from GGMMAAAA text before assignment like
            ' the other dates.
            dcX801_DatCarR.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatCarR.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatCarR.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatCarR.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatCarR.ExtendedProperties.Add("ExtDescrizioneOrg", "Data Carica (GGMMAAAA)")
            ' X801_DatCarR is ordinal 57.
            Me.Columns.Add(dcX801_DatCarR)

            ' A Boolean flag that defaults to False, with the same label as X801_VarRisIrap.
            dcX801_VarResR = New DataColumn("X801_VarResR", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' The False default makes a new row read "no update" until set.
            dcX801_VarResR.DefaultValue = False
            dcX801_VarResR.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarResR.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarResR.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarResR.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarResR.ExtendedProperties.Add("ExtDescrizioneOrg", "Barr. con X per aggiornare dati")
            ' X801_VarResR is ordinal 58.
            Me.Columns.Add(dcX801_VarResR)

            ' The labels of X801_Filler05 and X801_Filler06 describe a telephone prefix (4)
            ' and number (10), landline or mobile. Their widths add up to 4 + 10 = 14, the
            ' width of X801_TelefonoR, which holds the representative's number in a single
            ' field. This method does nothing to keep the split form and the single field in
            ' step.
            dcX801_Filler05 = New DataColumn("X801_Filler05", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Four characters for the prefix. A prefix typed together with the number exceeds this
            ' limit and throws, so the two parts must be separated before assignment.
            dcX801_Filler05.MaxLength = 4
            dcX801_Filler05.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler05.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler05.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler05.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler05.ExtendedProperties.Add("ExtDescrizioneOrg", "Prefisso telefonico o cellulare")
            ' X801_Filler05 is ordinal 59.
            Me.Columns.Add(dcX801_Filler05)

            dcX801_Filler06 = New DataColumn("X801_Filler06", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Ten characters for the number part; separators count toward the limit.
            dcX801_Filler06.MaxLength = 10
            dcX801_Filler06.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler06.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX801_Filler06.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler06.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler06.ExtendedProperties.Add("ExtDescrizioneOrg", "Numero telefonico o cellulare")
            ' X801_Filler06 is ordinal 60.
            Me.Columns.Add(dcX801_Filler06)

            ' As with X801_FisFus, the Decimal drops leading zeros: a code starting with 0 reads
            ' back with fewer than 11 digits and has to be zero-padded to the recorded width to
            ' regain its text form.
            dcX801_CodFisSocDic_IRAP = New DataColumn("X801_CodFisSocDic_IRAP", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_CodFisSocDic_IRAP.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CodFisSocDic_IRAP.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            dcX801_CodFisSocDic_IRAP.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodFisSocDic_IRAP.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodFisSocDic_IRAP.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice fiscale societa' dichiarante")
            ' X801_CodFisSocDic_IRAP is ordinal 61.
            Me.Columns.Add(dcX801_CodFisSocDic_IRAP)

            ' A Boolean flag that defaults to False. Per bridator label, it asks for procedure data
            ' to be carried over into X801_DatIniProc_IRAP and X801_DatFinProc_IRAP.
            dcX801_RipDatiIrap = New DataColumn("X801_RipDatiIrap", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' The default of False means that, for a new row, nothing is to be carried over until
            ' a caller sets True.
            dcX801_RipDatiIrap.DefaultValue = False
            dcX801_RipDatiIrap.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_RipDatiIrap.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_RipDatiIrap.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_RipDatiIrap.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_RipDatiIrap.ExtendedProperties.Add("ExtDescrizioneOrg", "Barr. con X per riportare dati proc.")
            ' X801_RipDatiIrap is ordinal 62.
            Me.Columns.Add(dcX801_RipDatiIrap)

            ' X801_DatIniProc_IRAP and X801_DatFinProc_IRAP bound the procedure. No order
            ' between them is enforced, and either can stay DBNull.
            dcX801_DatIniProc_IRAP = New DataColumn("X801_DatIniProc_IRAP", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            ' Start of the procedure, DBNull until set, at ordinal 63.
            dcX801_DatIniProc_IRAP.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatIniProc_IRAP.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatIniProc_IRAP.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatIniProc_IRAP.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatIniProc_IRAP.ExtendedProperties.Add("ExtDescrizioneOrg", "Data inizio procedura")
            ' X801_DatIniProc_IRAP is ordinal 63.
            Me.Columns.Add(dcX801_DatIniProc_IRAP)

            dcX801_DatFinProc_IRAP = New DataColumn("X801_DatFinProc_IRAP", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            ' End of the procedure. A row marked as not yet terminated can still carry a value
            ' here, since nothing ties the two together.
            dcX801_DatFinProc_IRAP.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatFinProc_IRAP.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatFinProc_IRAP.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatFinProc_IRAP.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatFinProc_IRAP.ExtendedProperties.Add("ExtDescrizioneOrg", "Data fine procedura")
            ' X801_DatFinProc_IRAP is ordinal 64.
            Me.Columns.Add(dcX801_DatFinProc_IRAP)

            ' Per bridator label, this marks a procedure that has not yet ended. Nothing here links
            ' a True value to X801_DatFinProc_IRAP being empty.
            dcX801_NoTerm_IRAP = New DataColumn("X801_NoTerm_IRAP", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' The False default reads as "terminated" for a new row even when X801_DatFinProc_IRAP
            ' is still DBNull.
            dcX801_NoTerm_IRAP.DefaultValue = False
            dcX801_NoTerm_IRAP.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_NoTerm_IRAP.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_NoTerm_IRAP.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_NoTerm_IRAP.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_NoTerm_IRAP.ExtendedProperties.Add("ExtDescrizioneOrg", "Procedura non ancora terminata (X)")
            ' X801_NoTerm_IRAP is ordinal 65.
            Me.Columns.Add(dcX801_NoTerm_IRAP)

            ' A Boolean flag that defaults to False.
            dcX801_VarStuPar = New DataColumn("X801_VarStuPar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' The False default makes a new row read as "no change" until the caller sets True.
            dcX801_VarStuPar.DefaultValue = False
            dcX801_VarStuPar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarStuPar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarStuPar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarStuPar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarStuPar.ExtendedProperties.Add("ExtDescrizioneOrg", "Barrare con X per variare")
            ' X801_VarStuPar is ordinal 66.
            Me.Columns.Add(dcX801_VarStuPar)

            ' X801_TipoSocCons, X801_TipoSocTrasp and X801_CompTrust are one-digit codes held
            ' as Decimal. Their labels mark the first two as SC only, which the table does not
            ' enforce.
            dcX801_TipoSocCons = New DataColumn("X801_TipoSocCons", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Decimal with width 1, DBNull until set; values such as 12 or 0.5 are accepted.
            dcX801_TipoSocCons.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TipoSocCons.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_TipoSocCons.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TipoSocCons.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TipoSocCons.ExtendedProperties.Add("ExtDescrizioneOrg", "Tipo societa' per Consolidato (SC)")
            ' X801_TipoSocCons is ordinal 67.
            Me.Columns.Add(dcX801_TipoSocCons)

            dcX801_TipoSocTrasp = New DataColumn("X801_TipoSocTrasp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' The same Decimal setup as X801_TipoSocCons.
            dcX801_TipoSocTrasp.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TipoSocTrasp.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_TipoSocTrasp.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TipoSocTrasp.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TipoSocTrasp.ExtendedProperties.Add("ExtDescrizioneOrg", "Tipo societa' per Trasparenza (SC)")
            ' X801_TipoSocTrasp is ordinal 68.
            Me.Columns.Add(dcX801_TipoSocTrasp)

            ' A one-digit code held as Decimal; the label gives no list of values, and the table
            ' enforces none.
            dcX801_CompTrust = New DataColumn("X801_CompTrust", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_CompTrust.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CompTrust.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_CompTrust.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CompTrust.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CompTrust.ExtendedProperties.Add("ExtDescrizioneOrg", "Trust")
            ' X801_CompTrust is ordinal 69, the last column before the five appointee blocks.
            Me.Columns.Add(dcX801_CompTrust)

            ' This starts the first of five blocks with an identical layout; the other four
            ' begin at X801_VarResI2, X801_VarResI3, X801_VarResI4 and X801_VarResI5. Each
            ' block holds the same fields in the same order with the same original widths, and
            ' the two phone fields at bridator end take 4 and 10. Worked sum for one block:
            ' 1+16+38+20+1+8+4+28+2+1+4+28+2+5+30+4+10 = 202 characters; the five blocks
            ' together take 1010. The first block's names have no numeric suffix
            ' (X801_CodFisInc), while the others end in 2 to 5, so building a name from a
            ' prefix and an index needs an empty suffix for block 1.
            dcX801_VarResI = New DataColumn("X801_VarResI", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' Block ordinals follow from 17 columns per block: block k starts at 70 + 17 × (k -
            ' 1), so block 1 runs 70 to 86 and block 3 starts at 70 + 34 = 104. A field's ordinal
            ' in block k is its block-1 ordinal plus 17 × (k - 1).
            dcX801_VarResI.DefaultValue = False
            dcX801_VarResI.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarResI.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarResI.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarResI.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarResI.ExtendedProperties.Add("ExtDescrizioneOrg", "Barr. con X se var. risp. SC 2022")
            ' X801_VarResI is ordinal 70.
            Me.Columns.Add(dcX801_VarResI)

            ' The first appointee's codice fiscale is a 16-character person code. The label is
            ' the same as on X801_CodFisR and on the other blocks.
            dcX801_CodFisInc = New DataColumn("X801_CodFisInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sixteen characters; a code with a trailing space becomes 17 and throws.
            dcX801_CodFisInc.MaxLength = 16
            dcX801_CodFisInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodFisInc.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX801_CodFisInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodFisInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodFisInc.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice Fiscale")
            ' X801_CodFisInc is ordinal 71.
            Me.Columns.Add(dcX801_CodFisInc)

            dcX801_CognomeInc = New DataColumn("X801_CognomeInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Thirty-eight characters for surname or company name, as in the representative's
            ' group.
            dcX801_CognomeInc.MaxLength = 38
            dcX801_CognomeInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CognomeInc.ExtendedProperties.Add("ExtLenCampoOrg", 38)
            dcX801_CognomeInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CognomeInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CognomeInc.ExtendedProperties.Add("ExtDescrizioneOrg", "Cognome o Denominazione")
            ' X801_CognomeInc is ordinal 72.
            Me.Columns.Add(dcX801_CognomeInc)

            dcX801_NomeInc = New DataColumn("X801_NomeInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Twenty characters for the first name.
            dcX801_NomeInc.MaxLength = 20
            dcX801_NomeInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_NomeInc.ExtendedProperties.Add("ExtLenCampoOrg", 20)
            dcX801_NomeInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_NomeInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_NomeInc.ExtendedProperties.Add("ExtDescrizioneOrg", "Nome")
            ' X801_NomeInc is ordinal 73.
            Me.Columns.Add(dcX801_NomeInc)

            dcX801_SessoInc = New DataColumn("X801_SessoInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Any single character passes, whatever the label lists.
            dcX801_SessoInc.MaxLength = 1
            dcX801_SessoInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_SessoInc.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SessoInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SessoInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SessoInc.ExtendedProperties.Add("ExtDescrizioneOrg", "Sesso (M/F)")
            ' X801_SessoInc is ordinal 74.
            Me.Columns.Add(dcX801_SessoInc)

            ' Birth date of the first appointee, DBNull until set and parsed from GGMMAAAA text
            ' before assignment.
            dcX801_DatNasInc = New DataColumn("X801_DatNasInc", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_DatNasInc.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatNasInc.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatNasInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatNasInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatNasInc.ExtendedProperties.Add("ExtDescrizioneOrg", "Data di nascita  (GGMMAAAA)")
            ' X801_DatNasInc is ordinal 75.
            Me.Columns.Add(dcX801_DatNasInc)

            ' Optional code; empty string and DBNull are both kept as given.
            dcX801_CodComNasInc = New DataColumn("X801_CodComNasInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComNasInc.MaxLength = 4
            dcX801_CodComNasInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComNasInc.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComNasInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComNasInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComNasInc.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
            ' X801_CodComNasInc is ordinal 76.
            Me.Columns.Add(dcX801_CodComNasInc)

            ' Twenty-eight characters for the town of birth.
            dcX801_ComNasInc = New DataColumn("X801_ComNasInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComNasInc.MaxLength = 28
            dcX801_ComNasInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComNasInc.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComNasInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComNasInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComNasInc.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune di nascita")
            ' X801_ComNasInc is ordinal 77.
            Me.Columns.Add(dcX801_ComNasInc)

            ' Two characters for the province of birth.
            dcX801_ProNasInc = New DataColumn("X801_ProNasInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProNasInc.MaxLength = 2
            dcX801_ProNasInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProNasInc.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProNasInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProNasInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProNasInc.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia")
            ' X801_ProNasInc is ordinal 78.
            Me.Columns.Add(dcX801_ProNasInc)

            ' The subject type sits between the birth fields and the residence fields. It is a
            ' Decimal with width 1, and DBNull when unset.
            dcX801_TipoSoggInc = New DataColumn("X801_TipoSoggInc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Any Decimal is accepted here, for example 9 or 1.5; the width of 1 is recorded only.
            dcX801_TipoSoggInc.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TipoSoggInc.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_TipoSoggInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TipoSoggInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TipoSoggInc.ExtendedProperties.Add("ExtDescrizioneOrg", "Tipo soggetto")
            ' X801_TipoSoggInc is ordinal 79.
            Me.Columns.Add(dcX801_TipoSoggInc)

            ' The residence address runs X801_CodComResInc 4, X801_ComResInc 28,
            ' X801_ProResInc 2, X801_CapResInc 5, X801_IndResInc 30, which is 69 characters.
            ' Unlike the registered-office and fiscal-domicile blocks, it has no 6-character
            ' month/year field in front.
            dcX801_CodComResInc = New DataColumn("X801_CodComResInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Optional like the other ISTAT code columns: empty and DBNull are distinct stored
            ' states.
            dcX801_CodComResInc.MaxLength = 4
            dcX801_CodComResInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComResInc.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComResInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComResInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComResInc.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
            ' X801_CodComResInc is ordinal 80; the residence fields run from 80 to 84.
            Me.Columns.Add(dcX801_CodComResInc)

            dcX801_ComResInc = New DataColumn("X801_ComResInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Twenty-eight characters for the town of residence.
            dcX801_ComResInc.MaxLength = 28
            dcX801_ComResInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComResInc.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComResInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComResInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComResInc.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune di Residenza")
            ' X801_ComResInc is ordinal 81.
            Me.Columns.Add(dcX801_ComResInc)

            dcX801_ProResInc = New DataColumn("X801_ProResInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Two characters for the province of residence.
            dcX801_ProResInc.MaxLength = 2
            dcX801_ProResInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProResInc.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProResInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProResInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProResInc.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia")
            ' X801_ProResInc is ordinal 82.
            Me.Columns.Add(dcX801_ProResInc)

            dcX801_CapResInc = New DataColumn("X801_CapResInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Five characters stored as text, with no digit check.
            dcX801_CapResInc.MaxLength = 5
            dcX801_CapResInc.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CapResInc.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX801_CapResInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CapResInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CapResInc.ExtendedProperties.Add("ExtDescrizioneOrg", "C.a.p.")
            ' X801_CapResInc is ordinal 83.
            Me.Columns.Add(dcX801_CapResInc)

            dcX801_IndResInc = New DataColumn("X801_IndResInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Thirty characters for street and number.
            dcX801_IndResInc.MaxLength = 30
            dcX801_IndResInc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndResInc.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_IndResInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndResInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndResInc.ExtendedProperties.Add("ExtDescrizioneOrg", "Indirizzo")
            ' X801_IndResInc is ordinal 84.
            Me.Columns.Add(dcX801_IndResInc)

            ' This is the phone prefix (4) and number (10) for block 1; 4 + 10 = 14, the width
            ' of X801_TelefonoInc. Blocks 2 to 5 close with the same pair under the next
            ' Filler numbers: 09/10, 11/12, 13/14 and 15/16.
            dcX801_Filler07 = New DataColumn("X801_Filler07", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Four characters for the prefix of block 1.
            dcX801_Filler07.MaxLength = 4
            dcX801_Filler07.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler07.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler07.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler07.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler07.ExtendedProperties.Add("ExtDescrizioneOrg", "Prefisso telefonico")
            ' X801_Filler07 is ordinal 85.
            Me.Columns.Add(dcX801_Filler07)

            dcX801_Filler08 = New DataColumn("X801_Filler08", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Ten characters for the number of block 1.
            dcX801_Filler08.MaxLength = 10
            dcX801_Filler08.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler08.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX801_Filler08.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler08.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler08.ExtendedProperties.Add("ExtDescrizioneOrg", "Numero telefonico")
            ' X801_Filler08 is ordinal 86 and closes block 1.
            Me.Columns.Add(dcX801_Filler08)

            ' Block 2 has the same fields, order and widths as block 1 (202 characters), with
            ' names ending in 2.
            dcX801_VarResI2 = New DataColumn("X801_VarResI2", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' Block 2 starts at ordinal 87 = 70 + 17, with a False default on the mark like block
            ' 1.
            dcX801_VarResI2.DefaultValue = False
            dcX801_VarResI2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarResI2.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarResI2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarResI2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarResI2.ExtendedProperties.Add("ExtDescrizioneOrg", "Barr. con X se var. risp. SC 2022")
            ' X801_VarResI2 is ordinal 87.
            Me.Columns.Add(dcX801_VarResI2)

            dcX801_CodFisInc2 = New DataColumn("X801_CodFisInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sixteen characters, the same limit as X801_CodFisInc, at ordinal 88 = 71 + 17.
            dcX801_CodFisInc2.MaxLength = 16
            dcX801_CodFisInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodFisInc2.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX801_CodFisInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodFisInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodFisInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice Fiscale")
            ' Nothing stops the same code appearing in more than one block, or in the
            ' representative's group; duplicates across blocks are stored as given.
            Me.Columns.Add(dcX801_CodFisInc2)

            dcX801_CognomeInc2 = New DataColumn("X801_CognomeInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Thirty-eight characters for the second appointee's surname or company name.
            dcX801_CognomeInc2.MaxLength = 38
            dcX801_CognomeInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CognomeInc2.ExtendedProperties.Add("ExtLenCampoOrg", 38)
            dcX801_CognomeInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CognomeInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CognomeInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "Cognome o Denominazione")
            ' X801_CognomeInc2 is ordinal 89.
            Me.Columns.Add(dcX801_CognomeInc2)

            dcX801_NomeInc2 = New DataColumn("X801_NomeInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Twenty characters for the first name.
            dcX801_NomeInc2.MaxLength = 20
            dcX801_NomeInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_NomeInc2.ExtendedProperties.Add("ExtLenCampoOrg", 20)
            dcX801_NomeInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_NomeInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_NomeInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "Nome")
            ' X801_NomeInc2 is ordinal 90.
            Me.Columns.Add(dcX801_NomeInc2)

            dcX801_SessoInc2 = New DataColumn("X801_SessoInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' One character, no check against M or F.
            dcX801_SessoInc2.MaxLength = 1
            dcX801_SessoInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_SessoInc2.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SessoInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SessoInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SessoInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "Sesso (M/F)")
            ' X801_SessoInc2 is ordinal 91.
            Me.Columns.Add(dcX801_SessoInc2)

            ' Birth date of block 2, DBNull until set.
            dcX801_DatNasInc2 = New DataColumn("X801_DatNasInc2", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_DatNasInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatNasInc2.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatNasInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatNasInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatNasInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "Data di nascita  (GGMMAAAA)")
            ' X801_DatNasInc2 is ordinal 92.
            Me.Columns.Add(dcX801_DatNasInc2)

            dcX801_CodComNasInc2 = New DataColumn("X801_CodComNasInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Optional four-character code.
            dcX801_CodComNasInc2.MaxLength = 4
            dcX801_CodComNasInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComNasInc2.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComNasInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComNasInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComNasInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
            ' X801_CodComNasInc2 is ordinal 93.
            Me.Columns.Add(dcX801_CodComNasInc2)

            dcX801_ComNasInc2 = New DataColumn("X801_ComNasInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Twenty-eight characters.
            dcX801_ComNasInc2.MaxLength = 28
            dcX801_ComNasInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComNasInc2.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComNasInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComNasInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComNasInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune di nascita")
            ' X801_ComNasInc2 is ordinal 94.
            Me.Columns.Add(dcX801_ComNasInc2)

            dcX801_ProNasInc2 = New DataColumn("X801_ProNasInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Two characters.
            dcX801_ProNasInc2.MaxLength = 2
            dcX801_ProNasInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProNasInc2.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProNasInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProNasInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProNasInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia")
            ' X801_ProNasInc2 is ordinal 95.
            Me.Columns.Add(dcX801_ProNasInc2)

            ' Decimal, width 1 recorded, DBNull until set, at ordinal 96 = 79 + 17.
            dcX801_TipoSoggInc2 = New DataColumn("X801_TipoSoggInc2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_TipoSoggInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TipoSoggInc2.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_TipoSoggInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TipoSoggInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TipoSoggInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "Tipo soggetto")
            ' X801_TipoSoggInc2 is ordinal 96.
            Me.Columns.Add(dcX801_TipoSoggInc2)

            dcX801_CodComResInc2 = New DataColumn("X801_CodComResInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Optional code; residence fields of block 2 run from ordinal 97 to 101.
            dcX801_CodComResInc2.MaxLength = 4
            dcX801_CodComResInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComResInc2.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComResInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComResInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComResInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
            ' X801_CodComResInc2 is ordinal 97.
            Me.Columns.Add(dcX801_CodComResInc2)

            dcX801_ComResInc2 = New DataColumn("X801_ComResInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Twenty-eight characters for the town of residence.
            dcX801_ComResInc2.MaxLength = 28
            dcX801_ComResInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComResInc2.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComResInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComResInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComResInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune di Residenza")
            ' X801_ComResInc2 is ordinal 98.
            Me.Columns.Add(dcX801_ComResInc2)

            dcX801_ProResInc2 = New DataColumn("X801_ProResInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Two characters.
            dcX801_ProResInc2.MaxLength = 2
            dcX801_ProResInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProResInc2.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProResInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProResInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProResInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia")
            ' X801_ProResInc2 is ordinal 99.
            Me.Columns.Add(dcX801_ProResInc2)

            dcX801_CapResInc2 = New DataColumn("X801_CapResInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Five characters of text.
            dcX801_CapResInc2.MaxLength = 5
            dcX801_CapResInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CapResInc2.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX801_CapResInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CapResInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CapResInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "C.a.p.")
            ' X801_CapResInc2 is ordinal 100.
            Me.Columns.Add(dcX801_CapResInc2)

            dcX801_IndResInc2 = New DataColumn("X801_IndResInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Thirty characters.
            dcX801_IndResInc2.MaxLength = 30
            dcX801_IndResInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndResInc2.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_IndResInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndResInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndResInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "Indirizzo")
            ' X801_IndResInc2 is ordinal 101.
            Me.Columns.Add(dcX801_IndResInc2)

            ' The prefix/number pair for block 2, 4 + 10 = 14, which is the width of
            ' X801_TelefonoInc2.
            dcX801_Filler09 = New DataColumn("X801_Filler09", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Four characters for the prefix.
            dcX801_Filler09.MaxLength = 4
            dcX801_Filler09.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler09.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler09.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler09.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler09.ExtendedProperties.Add("ExtDescrizioneOrg", "Prefisso telefonico")
            ' X801_Filler09 is ordinal 102.
            Me.Columns.Add(dcX801_Filler09)

            dcX801_Filler10 = New DataColumn("X801_Filler10", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Ten characters for the number.
            dcX801_Filler10.MaxLength = 10
            dcX801_Filler10.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler10.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX801_Filler10.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler10.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler10.ExtendedProperties.Add("ExtDescrizioneOrg", "Numero telefonico")
            ' X801_Filler10 is ordinal 103 and closes block 2.
            Me.Columns.Add(dcX801_Filler10)

            ' Block 3 has the same layout as block 1 (202 characters), with names ending in 3.
            dcX801_VarResI3 = New DataColumn("X801_VarResI3", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' Block 3 starts at ordinal 104 = 70 + 2 × 17.
            dcX801_VarResI3.DefaultValue = False
            dcX801_VarResI3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarResI3.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarResI3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarResI3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarResI3.ExtendedProperties.Add("ExtDescrizioneOrg", "Barr. con X se var. risp. SC 2022")
            ' X801_VarResI3 is ordinal 104.
            Me.Columns.Add(dcX801_VarResI3)

            dcX801_CodFisInc3 = New DataColumn("X801_CodFisInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sixteen characters at ordinal 105.
            dcX801_CodFisInc3.MaxLength = 16
            dcX801_CodFisInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodFisInc3.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX801_CodFisInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodFisInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodFisInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice Fiscale")
            ' X801_CodFisInc3 is ordinal 105.
            Me.Columns.Add(dcX801_CodFisInc3)

            dcX801_CognomeInc3 = New DataColumn("X801_CognomeInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Thirty-eight characters.
            dcX801_CognomeInc3.MaxLength = 38
            dcX801_CognomeInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CognomeInc3.ExtendedProperties.Add("ExtLenCampoOrg", 38)
            dcX801_CognomeInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CognomeInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CognomeInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "Cognome o Denominazione")
            ' X801_CognomeInc3 is ordinal 106.
            Me.Columns.Add(dcX801_CognomeInc3)

            dcX801_NomeInc3 = New DataColumn("X801_NomeInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Twenty characters.
            dcX801_NomeInc3.MaxLength = 20
            dcX801_NomeInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_NomeInc3.ExtendedProperties.Add("ExtLenCampoOrg", 20)
            dcX801_NomeInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_NomeInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_NomeInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "Nome")
            ' X801_NomeInc3 is ordinal 107.
            Me.Columns.Add(dcX801_NomeInc3)

            dcX801_SessoInc3 = New DataColumn("X801_SessoInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' One character.
            dcX801_SessoInc3.MaxLength = 1
            dcX801_SessoInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_SessoInc3.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SessoInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SessoInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SessoInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "Sesso (M/F)")
            ' X801_SessoInc3 is ordinal 108.
            Me.Columns.Add(dcX801_SessoInc3)

            ' Birth date of block 3, DBNull until set.
            dcX801_DatNasInc3 = New DataColumn("X801_DatNasInc3", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_DatNasInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatNasInc3.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatNasInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatNasInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatNasInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "Data di nascita  (GGMMAAAA)")
            ' X801_DatNasInc3 is ordinal 109.
            Me.Columns.Add(dcX801_DatNasInc3)

            dcX801_CodComNasInc3 = New DataColumn("X801_CodComNasInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComNasInc3.MaxLength = 4
            dcX801_CodComNasInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComNasInc3.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComNasInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComNasInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComNasInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
            ' X801_CodComNasInc3 is ordinal 110.
            Me.Columns.Add(dcX801_CodComNasInc3)

            dcX801_ComNasInc3 = New DataColumn("X801_ComNasInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComNasInc3.MaxLength = 28
            dcX801_ComNasInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComNasInc3.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComNasInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComNasInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComNasInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune di nascita")
            ' X801_ComNasInc3 is ordinal 111.
            Me.Columns.Add(dcX801_ComNasInc3)

            dcX801_ProNasInc3 = New DataColumn("X801_ProNasInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProNasInc3.MaxLength = 2
            dcX801_ProNasInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProNasInc3.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProNasInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProNasInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProNasInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia")
            ' X801_ProNasInc3 is ordinal 112.
            Me.Columns.Add(dcX801_ProNasInc3)

            ' Decimal, DBNull until set, at ordinal 113 = 79 + 34.
            dcX801_TipoSoggInc3 = New DataColumn("X801_TipoSoggInc3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_TipoSoggInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TipoSoggInc3.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_TipoSoggInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TipoSoggInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TipoSoggInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "Tipo soggetto")
            ' X801_TipoSoggInc3 is ordinal 113.
            Me.Columns.Add(dcX801_TipoSoggInc3)

            dcX801_CodComResInc3 = New DataColumn("X801_CodComResInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComResInc3.MaxLength = 4
            dcX801_CodComResInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComResInc3.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComResInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComResInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComResInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
            ' X801_CodComResInc3 is ordinal 114.
            Me.Columns.Add(dcX801_CodComResInc3)

            dcX801_ComResInc3 = New DataColumn("X801_ComResInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComResInc3.MaxLength = 28
            dcX801_ComResInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComResInc3.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComResInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComResInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComResInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune di Residenza")
            ' X801_ComResInc3 is ordinal 115.
            Me.Columns.Add(dcX801_ComResInc3)

            dcX801_ProResInc3 = New DataColumn("X801_ProResInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProResInc3.MaxLength = 2
            dcX801_ProResInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProResInc3.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProResInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProResInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProResInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia")
            ' X801_ProResInc3 is ordinal 116.
            Me.Columns.Add(dcX801_ProResInc3)

            dcX801_CapResInc3 = New DataColumn("X801_CapResInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CapResInc3.MaxLength = 5
            dcX801_CapResInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CapResInc3.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX801_CapResInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CapResInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CapResInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "C.a.p.")
            ' X801_CapResInc3 is ordinal 117.
            Me.Columns.Add(dcX801_CapResInc3)

            dcX801_IndResInc3 = New DataColumn("X801_IndResInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_IndResInc3.MaxLength = 30
            dcX801_IndResInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndResInc3.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_IndResInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndResInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndResInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "Indirizzo")
            ' X801_IndResInc3 is ordinal 118.
            Me.Columns.Add(dcX801_IndResInc3)

            ' The prefix/number pair for block 3, matching X801_TelefonoInc3.
            dcX801_Filler11 = New DataColumn("X801_Filler11", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler11.MaxLength = 4
            dcX801_Filler11.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler11.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler11.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler11.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler11.ExtendedProperties.Add("ExtDescrizioneOrg", "Prefisso telefonico")
            ' X801_Filler11 is ordinal 119.
            Me.Columns.Add(dcX801_Filler11)

            dcX801_Filler12 = New DataColumn("X801_Filler12", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler12.MaxLength = 10
            dcX801_Filler12.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler12.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX801_Filler12.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler12.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler12.ExtendedProperties.Add("ExtDescrizioneOrg", "Numero telefonico")
            ' X801_Filler12 is ordinal 120 and closes block 3.
            Me.Columns.Add(dcX801_Filler12)

            ' Block 4 has the same layout as block 1 (202 characters), with names ending in 4.
            dcX801_VarResI4 = New DataColumn("X801_VarResI4", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' Block 4 starts at ordinal 121 = 70 + 3 × 17.
            dcX801_VarResI4.DefaultValue = False
            dcX801_VarResI4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarResI4.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarResI4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarResI4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarResI4.ExtendedProperties.Add("ExtDescrizioneOrg", "Barr. con X se var. risp. SC 2022")
            ' X801_VarResI4 is ordinal 121.
            Me.Columns.Add(dcX801_VarResI4)

            dcX801_CodFisInc4 = New DataColumn("X801_CodFisInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodFisInc4.MaxLength = 16
            dcX801_CodFisInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodFisInc4.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX801_CodFisInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodFisInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodFisInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice Fiscale")
            ' X801_CodFisInc4 is ordinal 122.
            Me.Columns.Add(dcX801_CodFisInc4)

            dcX801_CognomeInc4 = New DataColumn("X801_CognomeInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CognomeInc4.MaxLength = 38
            dcX801_CognomeInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CognomeInc4.ExtendedProperties.Add("ExtLenCampoOrg", 38)
            dcX801_CognomeInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CognomeInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CognomeInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "Cognome o Denominazione")
            ' X801_CognomeInc4 is ordinal 123.
            Me.Columns.Add(dcX801_CognomeInc4)

            dcX801_NomeInc4 = New DataColumn("X801_NomeInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_NomeInc4.MaxLength = 20
            dcX801_NomeInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_NomeInc4.ExtendedProperties.Add("ExtLenCampoOrg", 20)
            dcX801_NomeInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_NomeInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_NomeInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "Nome")
            ' X801_NomeInc4 is ordinal 124.
            Me.Columns.Add(dcX801_NomeInc4)

            dcX801_SessoInc4 = New DataColumn("X801_SessoInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_SessoInc4.MaxLength = 1
            dcX801_SessoInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_SessoInc4.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SessoInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SessoInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SessoInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "Sesso (M/F)")
            ' X801_SessoInc4 is ordinal 125.
            Me.Columns.Add(dcX801_SessoInc4)

            ' Birth date of block 4, DBNull until set.
            dcX801_DatNasInc4 = New DataColumn("X801_DatNasInc4", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_DatNasInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatNasInc4.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatNasInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatNasInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatNasInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "Data di nascita  (GGMMAAAA)")
            ' X801_DatNasInc4 is ordinal 126.
            Me.Columns.Add(dcX801_DatNasInc4)

            dcX801_CodComNasInc4 = New DataColumn("X801_CodComNasInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComNasInc4.MaxLength = 4
            dcX801_CodComNasInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComNasInc4.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComNasInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComNasInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComNasInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
            ' X801_CodComNasInc4 is ordinal 127.
            Me.Columns.Add(dcX801_CodComNasInc4)

            dcX801_ComNasInc4 = New DataColumn("X801_ComNasInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComNasInc4.MaxLength = 28
            dcX801_ComNasInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComNasInc4.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComNasInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComNasInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComNasInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune di nascita")
            ' X801_ComNasInc4 is ordinal 128.
            Me.Columns.Add(dcX801_ComNasInc4)

            dcX801_ProNasInc4 = New DataColumn("X801_ProNasInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProNasInc4.MaxLength = 2
            dcX801_ProNasInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProNasInc4.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProNasInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProNasInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProNasInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia")
            ' X801_ProNasInc4 is ordinal 129.
            Me.Columns.Add(dcX801_ProNasInc4)

            dcX801_TipoSoggInc4 = New DataColumn("X801_TipoSoggInc4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_TipoSoggInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TipoSoggInc4.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_TipoSoggInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TipoSoggInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TipoSoggInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "Tipo soggetto")
            ' X801_TipoSoggInc4 is ordinal 130.
            Me.Columns.Add(dcX801_TipoSoggInc4)

            dcX801_CodComResInc4 = New DataColumn("X801_CodComResInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComResInc4.MaxLength = 4
            dcX801_CodComResInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComResInc4.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComResInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComResInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComResInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
            ' X801_CodComResInc4 is ordinal 131.
            Me.Columns.Add(dcX801_CodComResInc4)

            dcX801_ComResInc4 = New DataColumn("X801_ComResInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComResInc4.MaxLength = 28
            dcX801_ComResInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComResInc4.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComResInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComResInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComResInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune di Residenza")
            ' X801_ComResInc4 is ordinal 132.
            Me.Columns.Add(dcX801_ComResInc4)

            dcX801_ProResInc4 = New DataColumn("X801_ProResInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProResInc4.MaxLength = 2
            dcX801_ProResInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProResInc4.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProResInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProResInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProResInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia")
            ' X801_ProResInc4 is ordinal 133.
            Me.Columns.Add(dcX801_ProResInc4)

            dcX801_CapResInc4 = New DataColumn("X801_CapResInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CapResInc4.MaxLength = 5
            dcX801_CapResInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CapResInc4.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX801_CapResInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CapResInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CapResInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "C.a.p.")
            ' X801_CapResInc4 is ordinal 134.
            Me.Columns.Add(dcX801_CapResInc4)

            dcX801_IndResInc4 = New DataColumn("X801_IndResInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_IndResInc4.MaxLength = 30
            dcX801_IndResInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndResInc4.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_IndResInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndResInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndResInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "Indirizzo")
            ' X801_IndResInc4 is ordinal 135.
            Me.Columns.Add(dcX801_IndResInc4)

            ' The prefix/number pair for block 4, matching X801_TelefonoInc4.
            dcX801_Filler13 = New DataColumn("X801_Filler13", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler13.MaxLength = 4
            dcX801_Filler13.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler13.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler13.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler13.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler13.ExtendedProperties.Add("ExtDescrizioneOrg", "Prefisso telefonico")
            ' X801_Filler13 is ordinal 136.
            Me.Columns.Add(dcX801_Filler13)

            dcX801_Filler14 = New DataColumn("X801_Filler14", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler14.MaxLength = 10
            dcX801_Filler14.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler14.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX801_Filler14.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler14.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler14.ExtendedProperties.Add("ExtDescrizioneOrg", "Numero telefonico")
            ' X801_Filler14 is ordinal 137 and closes block 4.
            Me.Columns.Add(dcX801_Filler14)

            ' Block 5 has the same layout as block 1 (202 characters), with names ending in 5.
            ' It is the last appointee block.
            dcX801_VarResI5 = New DataColumn("X801_VarResI5", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' Block 5 starts at ordinal 138 = 70 + 4 × 17 and ends at 154.
            dcX801_VarResI5.DefaultValue = False
            dcX801_VarResI5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_VarResI5.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_VarResI5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_VarResI5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_VarResI5.ExtendedProperties.Add("ExtDescrizioneOrg", "Barr. con X se var. risp. SC 2022")
            ' X801_VarResI5 is ordinal 138.
            Me.Columns.Add(dcX801_VarResI5)

            dcX801_CodFisInc5 = New DataColumn("X801_CodFisInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodFisInc5.MaxLength = 16
            dcX801_CodFisInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodFisInc5.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX801_CodFisInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodFisInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodFisInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice Fiscale")
            ' X801_CodFisInc5 is ordinal 139.
            Me.Columns.Add(dcX801_CodFisInc5)

            dcX801_CognomeInc5 = New DataColumn("X801_CognomeInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CognomeInc5.MaxLength = 38
            dcX801_CognomeInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CognomeInc5.ExtendedProperties.Add("ExtLenCampoOrg", 38)
            dcX801_CognomeInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CognomeInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CognomeInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "Cognome o Denominazione")
            ' X801_CognomeInc5 is ordinal 140.
            Me.Columns.Add(dcX801_CognomeInc5)

            dcX801_NomeInc5 = New DataColumn("X801_NomeInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_NomeInc5.MaxLength = 20
            dcX801_NomeInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_NomeInc5.ExtendedProperties.Add("ExtLenCampoOrg", 20)
            dcX801_NomeInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_NomeInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_NomeInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "Nome")
            ' X801_NomeInc5 is ordinal 141.
            Me.Columns.Add(dcX801_NomeInc5)

            dcX801_SessoInc5 = New DataColumn("X801_SessoInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_SessoInc5.MaxLength = 1
            dcX801_SessoInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_SessoInc5.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_SessoInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_SessoInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_SessoInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "Sesso (M/F)")
            ' X801_SessoInc5 is ordinal 142.
            Me.Columns.Add(dcX801_SessoInc5)

            dcX801_DatNasInc5 = New DataColumn("X801_DatNasInc5", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX801_DatNasInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_DatNasInc5.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX801_DatNasInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_DatNasInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_DatNasInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "Data di nascita  (GGMMAAAA)")
            ' X801_DatNasInc5 is ordinal 143.
            Me.Columns.Add(dcX801_DatNasInc5)

            dcX801_CodComNasInc5 = New DataColumn("X801_CodComNasInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComNasInc5.MaxLength = 4
            dcX801_CodComNasInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComNasInc5.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComNasInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComNasInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComNasInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
            ' X801_CodComNasInc5 is ordinal 144.
            Me.Columns.Add(dcX801_CodComNasInc5)

            dcX801_ComNasInc5 = New DataColumn("X801_ComNasInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComNasInc5.MaxLength = 28
            dcX801_ComNasInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComNasInc5.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComNasInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComNasInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComNasInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune di nascita")
            ' X801_ComNasInc5 is ordinal 145.
            Me.Columns.Add(dcX801_ComNasInc5)

            dcX801_ProNasInc5 = New DataColumn("X801_ProNasInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProNasInc5.MaxLength = 2
            dcX801_ProNasInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProNasInc5.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProNasInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProNasInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProNasInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia")
            ' X801_ProNasInc5 is ordinal 146.
            Me.Columns.Add(dcX801_ProNasInc5)

            dcX801_TipoSoggInc5 = New DataColumn("X801_TipoSoggInc5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX801_TipoSoggInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TipoSoggInc5.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_TipoSoggInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TipoSoggInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TipoSoggInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "Tipo soggetto")
            ' X801_TipoSoggInc5 is ordinal 147.
            Me.Columns.Add(dcX801_TipoSoggInc5)

            dcX801_CodComResInc5 = New DataColumn("X801_CodComResInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CodComResInc5.MaxLength = 4
            dcX801_CodComResInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_CodComResInc5.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_CodComResInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CodComResInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CodComResInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
            ' X801_CodComResInc5 is ordinal 148.
            Me.Columns.Add(dcX801_CodComResInc5)

            dcX801_ComResInc5 = New DataColumn("X801_ComResInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ComResInc5.MaxLength = 28
            dcX801_ComResInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ComResInc5.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX801_ComResInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ComResInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ComResInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune di Residenza")
            ' X801_ComResInc5 is ordinal 149.
            Me.Columns.Add(dcX801_ComResInc5)

            dcX801_ProResInc5 = New DataColumn("X801_ProResInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_ProResInc5.MaxLength = 2
            dcX801_ProResInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_ProResInc5.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX801_ProResInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_ProResInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_ProResInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia")
            ' X801_ProResInc5 is ordinal 150.
            Me.Columns.Add(dcX801_ProResInc5)

            dcX801_CapResInc5 = New DataColumn("X801_CapResInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_CapResInc5.MaxLength = 5
            dcX801_CapResInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_CapResInc5.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX801_CapResInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_CapResInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_CapResInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "C.a.p.")
            ' X801_CapResInc5 is ordinal 151.
            Me.Columns.Add(dcX801_CapResInc5)

            dcX801_IndResInc5 = New DataColumn("X801_IndResInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_IndResInc5.MaxLength = 30
            dcX801_IndResInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IndResInc5.ExtendedProperties.Add("ExtLenCampoOrg", 30)
            dcX801_IndResInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IndResInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IndResInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "Indirizzo")
            ' X801_IndResInc5 is ordinal 152.
            Me.Columns.Add(dcX801_IndResInc5)

            ' The prefix/number pair for block 5, matching X801_TelefonoInc5.
            dcX801_Filler15 = New DataColumn("X801_Filler15", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler15.MaxLength = 4
            dcX801_Filler15.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler15.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX801_Filler15.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler15.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler15.ExtendedProperties.Add("ExtDescrizioneOrg", "Prefisso telefonico")
            ' X801_Filler15 is ordinal 153.
            Me.Columns.Add(dcX801_Filler15)

            dcX801_Filler16 = New DataColumn("X801_Filler16", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Filler16.MaxLength = 10
            dcX801_Filler16.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Filler16.ExtendedProperties.Add("ExtLenCampoOrg", 10)
            dcX801_Filler16.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Filler16.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Filler16.ExtendedProperties.Add("ExtDescrizioneOrg", "Numero telefonico")
            ' X801_Filler16 is ordinal 154 and closes the last appointee block.
            Me.Columns.Add(dcX801_Filler16)

            ' X801_IntErroriCont, X801_IntErroriContIRAP and X801_IntErroriContCNM are marks
            ' like the "Barr." fields above, but they are one-character strings with no
            ' default rather than Booleans. A set mark must be tested as text, and an unset
            ' one reads DBNull.
            dcX801_IntErroriCont = New DataColumn("X801_IntErroriCont", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' One character of any kind passes, so "X", "x" and "S" are all stored as given, and a
            ' test for a set mark has to name the character it expects.
            dcX801_IntErroriCont.MaxLength = 1
            dcX801_IntErroriCont.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IntErroriCont.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_IntErroriCont.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IntErroriCont.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IntErroriCont.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura integ. err. contab.")
            ' X801_IntErroriCont is ordinal 155.
            Me.Columns.Add(dcX801_IntErroriCont)

            dcX801_IntErroriContIRAP = New DataColumn("X801_IntErroriContIRAP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_IntErroriContIRAP.MaxLength = 1
            dcX801_IntErroriContIRAP.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IntErroriContIRAP.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_IntErroriContIRAP.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IntErroriContIRAP.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IntErroriContIRAP.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura integ. err. contab. IRAP")
            ' X801_IntErroriContIRAP is ordinal 156.
            Me.Columns.Add(dcX801_IntErroriContIRAP)

            dcX801_IntErroriContCNM = New DataColumn("X801_IntErroriContCNM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_IntErroriContCNM.MaxLength = 1
            dcX801_IntErroriContCNM.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX801_IntErroriContCNM.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX801_IntErroriContCNM.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_IntErroriContCNM.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_IntErroriContCNM.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura integ. err. contab. CNM")
            ' X801_IntErroriContCNM is ordinal 157.
            Me.Columns.Add(dcX801_IntErroriContCNM)

            ' The entity's phone and fax numbers each take up to 14 characters as a single
            ' string, with no split into prefix and number.
            dcX801_TelefonoS = New DataColumn("X801_TelefonoS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Fourteen characters as a single string. A number kept elsewhere as separate prefix
            ' and number has to be joined before it fits here, and separators count toward the 14.
            dcX801_TelefonoS.MaxLength = 14
            dcX801_TelefonoS.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TelefonoS.ExtendedProperties.Add("ExtLenCampoOrg", 14)
            dcX801_TelefonoS.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TelefonoS.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TelefonoS.ExtendedProperties.Add("ExtDescrizioneOrg", "Telefono")
            ' X801_TelefonoS is ordinal 158.
            Me.Columns.Add(dcX801_TelefonoS)

            dcX801_Fax = New DataColumn("X801_Fax", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_Fax.MaxLength = 14
            dcX801_Fax.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_Fax.ExtendedProperties.Add("ExtLenCampoOrg", 14)
            dcX801_Fax.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_Fax.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_Fax.ExtendedProperties.Add("ExtDescrizioneOrg", "Fax")
            ' X801_Fax is ordinal 159.
            Me.Columns.Add(dcX801_Fax)

            ' At 14 characters this is the combined width of X801_Filler05 (4) and
            ' X801_Filler06 (10), the split prefix and number for the same representative.
            dcX801_TelefonoR = New DataColumn("X801_TelefonoR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Nothing ties this value to X801_Filler05 and X801_Filler06; writing one form leaves
            ' the other as it was.
            dcX801_TelefonoR.MaxLength = 14
            dcX801_TelefonoR.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TelefonoR.ExtendedProperties.Add("ExtLenCampoOrg", 14)
            dcX801_TelefonoR.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TelefonoR.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TelefonoR.ExtendedProperties.Add("ExtDescrizioneOrg", "Num telefonico rappresentante")
            ' X801_TelefonoR is ordinal 160.
            Me.Columns.Add(dcX801_TelefonoR)

            ' X801_TelefonoInc to X801_TelefonoInc5 give one 14-character number per appointee
            ' block, in block order. Each equals the 4 + 10 width of the prefix/number pair at
            ' the end of the matching block (X801_Filler07/08 for block 1 through
            ' X801_Filler15/16 for block 5). All five share the same label, so only the column
            ' name tells them apart.
            dcX801_TelefonoInc = New DataColumn("X801_TelefonoInc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Worked width: prefix 4 plus number 10 gives 14, so joining the two halves of
            ' X801_Filler07 and X801_Filler08 without a separator fills this column exactly, and
            ' adding a separator makes 15 and throws.
            dcX801_TelefonoInc.MaxLength = 14
            dcX801_TelefonoInc.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TelefonoInc.ExtendedProperties.Add("ExtLenCampoOrg", 14)
            dcX801_TelefonoInc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TelefonoInc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TelefonoInc.ExtendedProperties.Add("ExtDescrizioneOrg", "Num telefonico inc. contrl. contab.")
            ' X801_TelefonoInc is ordinal 161; the five per-block numbers take ordinals 161 to
            ' 165, so block k's number is at 160 + k.
            Me.Columns.Add(dcX801_TelefonoInc)

            dcX801_TelefonoInc2 = New DataColumn("X801_TelefonoInc2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_TelefonoInc2.MaxLength = 14
            dcX801_TelefonoInc2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TelefonoInc2.ExtendedProperties.Add("ExtLenCampoOrg", 14)
            dcX801_TelefonoInc2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TelefonoInc2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TelefonoInc2.ExtendedProperties.Add("ExtDescrizioneOrg", "Num telefonico inc. contrl. contab.")
            ' X801_TelefonoInc2 is ordinal 162, matching block 2.
            Me.Columns.Add(dcX801_TelefonoInc2)

            dcX801_TelefonoInc3 = New DataColumn("X801_TelefonoInc3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_TelefonoInc3.MaxLength = 14
            dcX801_TelefonoInc3.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TelefonoInc3.ExtendedProperties.Add("ExtLenCampoOrg", 14)
            dcX801_TelefonoInc3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TelefonoInc3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TelefonoInc3.ExtendedProperties.Add("ExtDescrizioneOrg", "Num telefonico inc. contrl. contab.")
            ' X801_TelefonoInc3 is ordinal 163, matching block 3.
            Me.Columns.Add(dcX801_TelefonoInc3)

            dcX801_TelefonoInc4 = New DataColumn("X801_TelefonoInc4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_TelefonoInc4.MaxLength = 14
            dcX801_TelefonoInc4.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TelefonoInc4.ExtendedProperties.Add("ExtLenCampoOrg", 14)
            dcX801_TelefonoInc4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TelefonoInc4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TelefonoInc4.ExtendedProperties.Add("ExtDescrizioneOrg", "Num telefonico inc. contrl. contab.")
            ' X801_TelefonoInc4 is ordinal 164, matching block 4.
            Me.Columns.Add(dcX801_TelefonoInc4)

            dcX801_TelefonoInc5 = New DataColumn("X801_TelefonoInc5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX801_TelefonoInc5.MaxLength = 14
            dcX801_TelefonoInc5.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX801_TelefonoInc5.ExtendedProperties.Add("ExtLenCampoOrg", 14)
            dcX801_TelefonoInc5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX801_TelefonoInc5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX801_TelefonoInc5.ExtendedProperties.Add("ExtDescrizioneOrg", "Num telefonico inc. contrl. contab.")
            ' X801_TelefonoInc5 is ordinal 165, the last column added. The ExtLenCampoOrg values
            ' over all 166 columns add up to 1749: 1010 for the five blocks, 117 for the
            ' representative's identity, 150 for the two address blocks and 472 for the rest.
            Me.Columns.Add(dcX801_TelefonoInc5)

        End Sub

    End Class

End Class
