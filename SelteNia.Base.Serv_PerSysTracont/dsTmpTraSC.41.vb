Imports System
Imports System.Data
Imports System.Collections


Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X812ECSocDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

#Region "Init Class"
        ''' <summary>
        ''' Builds the whole column schema of the table in one pass. DataColumnCollection.Add throws
        ''' DuplicateNameException for a name already present, so this must run only once per table
        ''' instance. Column ordinals follow the order of the Add calls below. Moving a block shifts
        ''' the ordinal of every later column, which affects any code that reads cells by index
        ''' rather than by name.
        ''' </summary>
        Private Sub InitClass()
            ' This string column has no MaxLength, so the table accepts a value of any length. Bridator
            ' ExtLenCampoOrg is 0, so unlike the other string columns there is no length to keep
            ' in step.
            dcX812_DB7602023TCO = New DataColumn("X812_DB7602023TCO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Every column in this method gets the same five extended properties: ExtTipoCampoOrg,
            ' ExtLenCampoOrg, ExtLenDec, ExtTipoValidita and ExtDescrizioneOrg. A new column
            ' should add all five, so that code reading them by key finds each one on every
            ' column. ExtendedProperties.Add throws on a key already present, so each key is added
            ' once per column.
            dcX812_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            dcX812_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            ' ExtLenDec is 2 on every column in the table, including string, date and Boolean
            ' columns whose stored type has no decimal places.
            dcX812_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            ' ExtTipoValidita is 0 on every one of the 91 columns added in this method, so within
            ' this schema the key holds the same value everywhere and cannot tell one column from
            ' another.
            dcX812_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' The apostrophes inside this quoted description belong to the string literal and do
            ' not start a Visual Basic comment, so the stored text keeps both of them. Code that
            ' copies descriptions into other quoted text receives them as they stand.
            dcX812_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "EX QUADRO EC SOCIETA' (Contabilita')")
            ' A DataColumn can belong to only one table. Adding one of these dc fields to another
            ' table throws ArgumentException unless it is first removed from this one.
            Me.Columns.Add(dcX812_DB7602023TCO)

            ' With MappingType.Element each column is written as a child element in the DataSet's
            ' XML, and the ColumnName string is the element name. Renaming a column changes that
            ' XML, and values saved under the old name will not load into the renamed column.
            dcX812_FLAG = New DataColumn("X812_FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ADO.NET enforces MaxLength: assigning a string longer than one character to this
            ' column throws ArgumentException. The string key columns keep MaxLength equal to
            ' ExtLenCampoOrg (FLAG 1, Chiave 2, CodFis 11, SubIns 1, TipoDich 1), so change the
            ' two together.
            dcX812_FLAG.MaxLength = 1
            ' FLAG is the only column here whose ExtTipoCampoOrg is 1, and the first column is the
            ' only one with 0. The key does not follow the .NET DataType. String columns carry 0,
            ' 1, 2 or 4, Boolean columns carry 4, and DateTime and Decimal columns carry 2, so the
            ' DataType cannot be worked out from this key.
            dcX812_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            ' The numeric extended property values are Visual Basic Integer literals, so each is
            ' stored as a boxed Integer. DirectCast of one to Integer works, while DirectCast to
            ' Short, Long or Decimal throws InvalidCastException. CInt or Convert.ToInt32 convert
            ' the value instead.
            dcX812_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' ExtendedProperties is a PropertyCollection, which derives from Hashtable, so reading
            ' a key that a column never received returns Nothing instead of throwing. Because
            ' every block here adds the same five keys, a reader never meets that case on a column
            ' built by this method.
            dcX812_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            ' FLAG is the second column added in this method. If Columns is empty before InitClass
            ' runs, FLAG has ordinal 1 and the first column has ordinal 0. The ordinals quoted
            ' below count the same way.
            Me.Columns.Add(dcX812_FLAG)

            ' The key columns from here through TipoDich are marked "(CHIAVE)" only in their
            ' descriptions. InitClass sets no PrimaryKey or UniqueConstraint, and every column
            ' keeps AllowDBNull at bridator default of True. Within this method nothing rejects
            ' duplicate key values or rows with key fields left unset.
            dcX812_Chiave = New DataColumn("X812_Chiave", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Chiave takes at most two characters. "01" is accepted, while "001" throws
            ' ArgumentException on assignment because its length 3 exceeds 2.
            dcX812_Chiave.MaxLength = 2
            ' Chiave, CodFis and SubIns share ExtTipoCampoOrg 4 with the Boolean columns. TipoDich
            ' further down, also a one-character string key, carries 2 instead.
            dcX812_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX812_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' Chiave's description is "KEY", without the "(CHIAVE)" suffix. Filtering descriptions
            ' on that suffix returns exactly six columns, CodFis through TipoDich, and leaves
            ' Chiave out.
            dcX812_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            Me.Columns.Add(dcX812_Chiave)

            ' CodFis sits at ordinal 3. A 16-character value exceeds MaxLength 11 and throws when
            ' assigned, because 16 > 11.
            dcX812_CodFis = New DataColumn("X812_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength sets only an upper bound. A value shorter than 11 characters is stored as
            ' given, and nothing here pads or rejects it.
            dcX812_CodFis.MaxLength = 11
            dcX812_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            dcX812_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            Me.Columns.Add(dcX812_CodFis)

            ' SubIns, like FLAG and TipoDich, takes a single character. An empty string has length
            ' 0, which is within MaxLength, so it is stored as given and stays distinct from
            ' DBNull.
            dcX812_SubIns = New DataColumn("X812_SubIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX812_SubIns.MaxLength = 1
            dcX812_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            ' When the DataSet schema is written with WriteXmlSchema, extended properties go out
            ' as msprop attributes in text form. Reading that schema back restores them as
            ' strings, so ExtLenDec then returns "2" instead of the Integer 2, and DirectCast to
            ' Integer fails.
            dcX812_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            Me.Columns.Add(dcX812_SubIns)

            ' The period dates are typed System.DateTime, so they hold date values rather than
            ' text. ExtLenCampoOrg 8 is metadata only and does not constrain the stored value.
            ' With no DefaultValue, an unset date is DBNull.
            dcX812_IniPer = New DataColumn("X812_IniPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            ' IniPer carries ExtTipoCampoOrg 2, the same value as the Decimal columns, although
            ' its DataType is DateTime.
            dcX812_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX812_IniPer.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            Me.Columns.Add(dcX812_IniPer)

            ' Nothing in the schema relates FinPer to IniPer. No expression column or constraint
            ' checks that the end date falls after the start date, so a row whose FinPer is
            ' earlier than its IniPer is accepted.
            dcX812_FinPer = New DataColumn("X812_FinPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            ' A System.DateTime value carries a time of day as well as a date. Nothing in this
            ' column strips it, so assigning a value whose time part is 14:30 stores that time
            ' with the date.
            dcX812_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX812_FinPer.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            ' The two date columns are the sixth and seventh added here, at ordinals 5 and 6.
            Me.Columns.Add(dcX812_FinPer)

            ' Boolean columns get DefaultValue False, so a new row starts with the flag unchecked
            ' instead of DBNull. Without this default an unset flag would be DBNull, and a direct
            ' CBool on that cell would throw InvalidCastException.
            dcX812_Simulazione = New DataColumn("X812_Simulazione", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' DefaultValue is set before Columns.Add and before any row exists, and it fills this
            ' column in every row that NewRow creates from then on. The DataColumn converts a
            ' DefaultValue to its DataType and rejects one that cannot be converted. False already
            ' matches Boolean.
            dcX812_Simulazione.DefaultValue = False
            ' Simulazione and all 16 _Bar checkbox columns carry ExtTipoCampoOrg 4 with
            ' ExtLenCampoOrg 1, which is the same pair as the string column SubIns. These two keys
            ' alone therefore cannot tell a Boolean column from SubIns.
            dcX812_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            ' Simulazione, at ordinal 7, is the only Boolean among the header columns. The other
            ' 16 Boolean columns are the row checkboxes.
            Me.Columns.Add(dcX812_Simulazione)

            ' TipoDich is a one-character string. Simulazione just above is stored as a Boolean,
            ' even though bridator description speaks of marking with an X.
            dcX812_TipoDich = New DataColumn("X812_TipoDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TipoDich is the ninth column added, at ordinal 8, and the last of the header
            ' columns. The row checkboxes start immediately after it.
            dcX812_TipoDich.MaxLength = 1
            dcX812_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            Me.Columns.Add(dcX812_TipoDich)

            ' The checkboxes for rows 1 to 6 are grouped here, ahead of their amounts. Each
            ' checkbox defaults to False on bridator own, and nothing in the schema ties a checked row
            ' to non-null amounts or an unchecked row to empty ones.
            dcX812_EC1_Bar = New DataColumn("X812_EC1_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' With DefaultValue False, a row from NewRow reads False here even if the caller never
            ' touches the checkbox. Because AllowDBNull stays True, only an explicit assignment of
            ' DBNull.Value leaves the cell null.
            dcX812_EC1_Bar.DefaultValue = False
            dcX812_EC1_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_EC1_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_EC1_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC1_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' Checkbox descriptions hold a category label and no "RIGO n" prefix, unlike the
            ' amount columns. A label is tied to its amounts only by the number in the column
            ' names, so EC1_Bar ("Beni materiali") goes with EC1_EccPreg, EC1_Dec, EC1_ValCiv and
            ' EC1_ValFis.
            dcX812_EC1_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Beni materiali")
            ' EC1_Bar sits at ordinal 9. The checkboxes for rows 1 to 6 take ordinals 9 to 14, so
            ' row n's checkbox is at 8+n. For example, EC6_Bar is at 8+6 = 14.
            Me.Columns.Add(dcX812_EC1_Bar)

            ' A Boolean column converts assigned values to Boolean, so the strings "True" and
            ' "False" are stored as the matching Boolean. A text such as "X" cannot be converted,
            ' and assigning it throws ArgumentException.
            dcX812_EC2_Bar = New DataColumn("X812_EC2_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX812_EC2_Bar.DefaultValue = False
            dcX812_EC2_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_EC2_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_EC2_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC2_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC2_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Impianti e macchinari")
            Me.Columns.Add(dcX812_EC2_Bar)

            dcX812_EC3_Bar = New DataColumn("X812_EC3_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX812_EC3_Bar.DefaultValue = False
            dcX812_EC3_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_EC3_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_EC3_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC3_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC3_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Fabbricati strumentali")
            Me.Columns.Add(dcX812_EC3_Bar)

            dcX812_EC4_Bar = New DataColumn("X812_EC4_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX812_EC4_Bar.DefaultValue = False
            dcX812_EC4_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_EC4_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_EC4_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC4_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC4_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Beni immateriali")
            Me.Columns.Add(dcX812_EC4_Bar)

            dcX812_EC5_Bar = New DataColumn("X812_EC5_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX812_EC5_Bar.DefaultValue = False
            dcX812_EC5_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_EC5_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_EC5_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC5_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC5_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Spese ric. sviluppo")
            Me.Columns.Add(dcX812_EC5_Bar)

            dcX812_EC6_Bar = New DataColumn("X812_EC6_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX812_EC6_Bar.DefaultValue = False
            dcX812_EC6_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_EC6_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_EC6_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC6_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC6_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Avviamento")
            ' Row 6's checkbox carries the label "Avviamento", and the residual-excess block
            ' further down has an Avviam_EccRes column. Nothing in the schema links the two beyond
            ' their names.
            Me.Columns.Add(dcX812_EC6_Bar)

            ' Each numbered row is spread over three separate blocks. Bridator checkbox is among the
            ' _Bar columns, bridator prior excess and decrease are an EccPreg/Dec pair here, and bridator
            ' civil and tax values come in the last block of the method. The columns of one row
            ' are never adjacent, so a row cannot be read as a contiguous range of ordinals.
            dcX812_EC1_EccPreg = New DataColumn("X812_EC1_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Decimal columns get no DefaultValue, so on a new row they hold DBNull rather than 0
            ' until assigned. Converting such a cell with CDec or Convert.ToDecimal throws
            ' InvalidCastException, so test for DBNull first.
            dcX812_EC1_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            ' ExtLenCampoOrg 12 and ExtLenDec 2 are stored metadata only; the DataTable does not
            ' check them. A System.Decimal column accepts any Decimal, so 12345678901234.567 is
            ' kept exactly as given. Nothing in this method rounds or rejects values wider than
            ' these numbers describe.
            dcX812_EC1_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC1_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC1_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' Each "RIGO" description pads the row number so that the prefix is eight characters
            ' long. "RIGO 1  " has two spaces and "RIGO 10 " has one. The label therefore always
            ' starts at index 8, so Substring(8) on "RIGO 1  Decrementi" gives "Decrementi".
            dcX812_EC1_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 1  Eccedenza pregressa")
            ' EC1_EccPreg is the 16th column added, at ordinal 15, the first of the prior-excess
            ' and decrease pairs.
            Me.Columns.Add(dcX812_EC1_EccPreg)

            ' Each Dec column directly follows the EccPreg column of its row. For rows 1 to 6 the
            ' pair of row n sits at ordinals 13+2n and 14+2n, so row 1 is at 15 and 16 and row 6
            ' is at 25 and 26.
            dcX812_EC1_Dec = New DataColumn("X812_EC1_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC1_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC1_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC1_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC1_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC1_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 1  Decrementi")
            Me.Columns.Add(dcX812_EC1_Dec)

            dcX812_EC2_EccPreg = New DataColumn("X812_EC2_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC2_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC2_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC2_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC2_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC2_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 2  Eccedenza pregressa")
            Me.Columns.Add(dcX812_EC2_EccPreg)

            ' A System.Decimal column stores negative values as readily as positive ones. Nothing
            ' in the schema limits the sign of a decrease or an excess, so -150.00 is kept as
            ' given.
            dcX812_EC2_Dec = New DataColumn("X812_EC2_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC2_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC2_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC2_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC2_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC2_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 2  Decrementi")
            Me.Columns.Add(dcX812_EC2_Dec)

            dcX812_EC3_EccPreg = New DataColumn("X812_EC3_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC3_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC3_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC3_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC3_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC3_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 3  Eccedenza pregressa")
            ' Row 3's pair follows the same formula: 13+2×3 = 19 for EccPreg and 14+2×3 = 20 for
            ' Dec.
            Me.Columns.Add(dcX812_EC3_EccPreg)

            dcX812_EC3_Dec = New DataColumn("X812_EC3_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC3_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC3_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC3_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC3_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC3_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 3  Decrementi")
            ' DataSet.WriteXml writes no element for a DBNull cell, so an unassigned amount leaves
            ' no tag at all in the XML. It does not appear as an empty or zero element.
            Me.Columns.Add(dcX812_EC3_Dec)

            dcX812_EC4_EccPreg = New DataColumn("X812_EC4_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC4_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC4_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC4_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC4_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC4_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 4  Eccedenza pregressa")
            Me.Columns.Add(dcX812_EC4_EccPreg)

            dcX812_EC4_Dec = New DataColumn("X812_EC4_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC4_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC4_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC4_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC4_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC4_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 4  Decrementi")
            Me.Columns.Add(dcX812_EC4_Dec)

            dcX812_EC5_EccPreg = New DataColumn("X812_EC5_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC5_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC5_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC5_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC5_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC5_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 5  Eccedenza pregressa")
            Me.Columns.Add(dcX812_EC5_EccPreg)

            dcX812_EC5_Dec = New DataColumn("X812_EC5_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC5_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC5_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC5_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC5_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC5_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 5  Decrementi")
            Me.Columns.Add(dcX812_EC5_Dec)

            dcX812_EC6_EccPreg = New DataColumn("X812_EC6_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC6_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC6_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC6_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC6_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC6_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 6  Eccedenza pregressa")
            Me.Columns.Add(dcX812_EC6_EccPreg)

            dcX812_EC6_Dec = New DataColumn("X812_EC6_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC6_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC6_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC6_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC6_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC6_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 6  Decrementi")
            ' EC6_Dec, at ordinal 26, closes the pair block for rows 1 to 6. The next two columns
            ' are the residual-excess columns at ordinals 27 and 28.
            Me.Columns.Add(dcX812_EC6_Dec)

            ' These two residual-excess columns belong to no numbered row and sit between the row
            ' 6 and row 8 blocks. They have no checkbox, decrease, civil or tax column of their
            ' own.
            dcX812_Marchi_EccRes = New DataColumn("X812_Marchi_EccRes", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' The residual columns share the Decimal metadata of the row amounts: ExtTipoCampoOrg
            ' 2, ExtLenCampoOrg 12 and ExtLenDec 2. Those keys cannot separate them from row
            ' columns. Only the name and a description without the "RIGO" prefix can.
            dcX812_Marchi_EccRes.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_Marchi_EccRes.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_Marchi_EccRes.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_Marchi_EccRes.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_Marchi_EccRes.ExtendedProperties.Add("ExtDescrizioneOrg", "Eccedenza residua marchi")
            Me.Columns.Add(dcX812_Marchi_EccRes)

            dcX812_Avviam_EccRes = New DataColumn("X812_Avviam_EccRes", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_Avviam_EccRes.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_Avviam_EccRes.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_Avviam_EccRes.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_Avviam_EccRes.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_Avviam_EccRes.ExtendedProperties.Add("ExtDescrizioneOrg", "Eccedenza residua avviamento")
            Me.Columns.Add(dcX812_Avviam_EccRes)

            ' Row numbers jump from 6 to 8 here, and later from 11 to 13. No EC7 or EC12 column of
            ' any kind is defined. The valid row numbers are 1 to 6, 8 to 11 and 13 to 18, so a
            ' loop over 1 to 18 that composes names such as X812_EC7_Bar reaches columns that do
            ' not exist.
            dcX812_EC8_Bar = New DataColumn("X812_EC8_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' EC8_Bar is at ordinal 29, straight after Avviam_EccRes. No ordinal is left free
            ' where row 7 would be, so the row number cannot be derived from an ordinal by simple
            ' offset across the whole table.
            dcX812_EC8_Bar.DefaultValue = False
            dcX812_EC8_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_EC8_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_EC8_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC8_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC8_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Opere e servizi ultrannuali")
            Me.Columns.Add(dcX812_EC8_Bar)

            dcX812_EC9_Bar = New DataColumn("X812_EC9_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX812_EC9_Bar.DefaultValue = False
            dcX812_EC9_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_EC9_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_EC9_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC9_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC9_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Titoli obbligaz. e similari")
            ' The checkboxes for rows 8 to 11 take ordinals 29 to 32, so row n's checkbox is at
            ' 21+n. EC9_Bar is at 30, and EC11_Bar is at 32.
            Me.Columns.Add(dcX812_EC9_Bar)

            dcX812_EC10_Bar = New DataColumn("X812_EC10_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX812_EC10_Bar.DefaultValue = False
            dcX812_EC10_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_EC10_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_EC10_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC10_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC10_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Partecipazioni immobilizzate")
            Me.Columns.Add(dcX812_EC10_Bar)

            dcX812_EC11_Bar = New DataColumn("X812_EC11_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX812_EC11_Bar.DefaultValue = False
            dcX812_EC11_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_EC11_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_EC11_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC11_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC11_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Partecipazioni del circolante")
            Me.Columns.Add(dcX812_EC11_Bar)

            ' Prior excess and decrease pairs for rows 8 to 11, in the same EccPreg-then-Dec order
            ' as rows 1 to 6.
            dcX812_EC8_EccPreg = New DataColumn("X812_EC8_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC8_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC8_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC8_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC8_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC8_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 8  Eccedenza pregressa")
            ' For rows 8 to 11 the pair of row n sits at 17+2n for EccPreg and 18+2n for Dec. Row
            ' 8 gives 33 and 34, and row 11 gives 39 and 40.
            Me.Columns.Add(dcX812_EC8_EccPreg)

            dcX812_EC8_Dec = New DataColumn("X812_EC8_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC8_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC8_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC8_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC8_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC8_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 8  Decrementi")
            Me.Columns.Add(dcX812_EC8_Dec)

            dcX812_EC9_EccPreg = New DataColumn("X812_EC9_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC9_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC9_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC9_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC9_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC9_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 9  Eccedenza pregressa")
            Me.Columns.Add(dcX812_EC9_EccPreg)

            dcX812_EC9_Dec = New DataColumn("X812_EC9_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC9_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC9_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC9_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC9_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC9_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 9  Decrementi")
            Me.Columns.Add(dcX812_EC9_Dec)

            dcX812_EC10_EccPreg = New DataColumn("X812_EC10_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC10_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC10_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC10_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC10_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC10_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 10 Eccedenza pregressa")
            Me.Columns.Add(dcX812_EC10_EccPreg)

            dcX812_EC10_Dec = New DataColumn("X812_EC10_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC10_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC10_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC10_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC10_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC10_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 10 Decrementi")
            Me.Columns.Add(dcX812_EC10_Dec)

            dcX812_EC11_EccPreg = New DataColumn("X812_EC11_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC11_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC11_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC11_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC11_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC11_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 11 Eccedenza pregressa")
            Me.Columns.Add(dcX812_EC11_EccPreg)

            dcX812_EC11_Dec = New DataColumn("X812_EC11_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC11_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC11_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC11_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC11_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC11_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 11 Decrementi")
            ' EC11_Dec, at ordinal 40, ends the pair block for rows 8 to 11. The checkboxes for
            ' rows 13 to 18 come next.
            Me.Columns.Add(dcX812_EC11_Dec)

            ' Checkboxes for rows 13 to 18, grouped like those for rows 1 to 6 and 8 to 11.
            dcX812_EC13_Bar = New DataColumn("X812_EC13_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' EC13_Bar is at ordinal 41. The checkboxes for rows 13 to 18 take ordinals 41 to 46,
            ' so row n's checkbox is at 28+n. For example, EC18_Bar is at 28+18 = 46.
            dcX812_EC13_Bar.DefaultValue = False
            dcX812_EC13_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_EC13_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_EC13_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC13_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' The descriptions of rows 13 to 17 all begin with "F. do", while row 18 reads "Fondi
            ' quiescenza". Matching descriptions on that prefix returns five of the six checkboxes
            ' in this block.
            dcX812_EC13_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "F. do rischi e svalutaz. crediti")
            Me.Columns.Add(dcX812_EC13_Bar)

            dcX812_EC14_Bar = New DataColumn("X812_EC14_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX812_EC14_Bar.DefaultValue = False
            dcX812_EC14_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_EC14_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_EC14_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC14_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC14_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "F. do spese lavori ciclici")
            Me.Columns.Add(dcX812_EC14_Bar)

            dcX812_EC15_Bar = New DataColumn("X812_EC15_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX812_EC15_Bar.DefaultValue = False
            dcX812_EC15_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_EC15_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_EC15_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC15_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC15_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "F. do spese ripristino e sost.")
            Me.Columns.Add(dcX812_EC15_Bar)

            dcX812_EC16_Bar = New DataColumn("X812_EC16_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX812_EC16_Bar.DefaultValue = False
            dcX812_EC16_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_EC16_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_EC16_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC16_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC16_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "F. do op. e concorsi a premio")
            Me.Columns.Add(dcX812_EC16_Bar)

            dcX812_EC17_Bar = New DataColumn("X812_EC17_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX812_EC17_Bar.DefaultValue = False
            dcX812_EC17_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_EC17_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_EC17_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC17_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC17_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "F. do per imposte ded.")
            Me.Columns.Add(dcX812_EC17_Bar)

            dcX812_EC18_Bar = New DataColumn("X812_EC18_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX812_EC18_Bar.DefaultValue = False
            dcX812_EC18_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX812_EC18_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX812_EC18_Bar.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC18_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC18_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Fondi quiescenza")
            ' EC18_Bar is the last checkbox added. The table holds 16 _Bar columns, which together
            ' with Simulazione make 17 Boolean columns.
            Me.Columns.Add(dcX812_EC18_Bar)

            ' Prior excess and decrease pairs for rows 13 to 18, again EccPreg before Dec for each
            ' row.
            dcX812_EC13_EccPreg = New DataColumn("X812_EC13_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC13_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC13_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC13_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC13_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC13_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 13 Eccedenza pregressa")
            ' For rows 13 to 18 the pair of row n sits at 21+2n for EccPreg and 22+2n for Dec. Row
            ' 13 gives 47 and 48, and row 18 gives 57 and 58.
            Me.Columns.Add(dcX812_EC13_EccPreg)

            dcX812_EC13_Dec = New DataColumn("X812_EC13_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC13_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC13_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC13_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC13_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC13_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 13 Decrementi")
            Me.Columns.Add(dcX812_EC13_Dec)

            dcX812_EC14_EccPreg = New DataColumn("X812_EC14_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC14_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC14_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC14_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC14_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC14_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 14 Eccedenza pregressa")
            Me.Columns.Add(dcX812_EC14_EccPreg)

            dcX812_EC14_Dec = New DataColumn("X812_EC14_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC14_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC14_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC14_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC14_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC14_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 14 Decrementi")
            Me.Columns.Add(dcX812_EC14_Dec)

            dcX812_EC15_EccPreg = New DataColumn("X812_EC15_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC15_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC15_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC15_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC15_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC15_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 15 Eccedenza pregressa")
            ' An aggregate such as DataTable.Compute("Sum(X812_EC15_EccPreg)", "") skips DBNull
            ' cells and returns DBNull when every cell is null. A caller converting that result
            ' with CDec hits the same DBNull case as a single unassigned cell.
            Me.Columns.Add(dcX812_EC15_EccPreg)

            dcX812_EC15_Dec = New DataColumn("X812_EC15_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC15_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC15_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC15_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC15_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC15_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 15 Decrementi")
            Me.Columns.Add(dcX812_EC15_Dec)

            dcX812_EC16_EccPreg = New DataColumn("X812_EC16_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC16_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC16_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC16_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC16_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC16_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 16 Eccedenza pregressa")
            Me.Columns.Add(dcX812_EC16_EccPreg)

            dcX812_EC16_Dec = New DataColumn("X812_EC16_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC16_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC16_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC16_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC16_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC16_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 16 Decrementi")
            Me.Columns.Add(dcX812_EC16_Dec)

            dcX812_EC17_EccPreg = New DataColumn("X812_EC17_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC17_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC17_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC17_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC17_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC17_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 17 Eccedenza pregressa")
            Me.Columns.Add(dcX812_EC17_EccPreg)

            dcX812_EC17_Dec = New DataColumn("X812_EC17_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC17_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC17_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC17_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC17_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC17_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 17 Decrementi")
            Me.Columns.Add(dcX812_EC17_Dec)

            dcX812_EC18_EccPreg = New DataColumn("X812_EC18_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC18_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC18_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC18_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC18_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC18_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 18 Eccedenza pregressa")
            Me.Columns.Add(dcX812_EC18_EccPreg)

            dcX812_EC18_Dec = New DataColumn("X812_EC18_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC18_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC18_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC18_Dec.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC18_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC18_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 18 Decrementi")
            ' EC18_Dec, at ordinal 58, is the last pair column. The 32 civil and tax columns that
            ' follow take ordinals 59 to 90.
            Me.Columns.Add(dcX812_EC18_Dec)

            ' The civil and tax values of every numbered row are added last, after all checkbox
            ' and excess/decrease blocks. A new numbered row therefore needs columns inserted in
            ' three separate places to keep the existing grouping.
            dcX812_EC1_ValCiv = New DataColumn("X812_EC1_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC1_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC1_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC1_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC1_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC1_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 1  Valore civile")
            ' For rows 1 to 6 the civil and tax values of row n sit at 57+2n and 58+2n. Row 1
            ' gives 59 and 60, and row 6 gives 69 and 70.
            Me.Columns.Add(dcX812_EC1_ValCiv)

            dcX812_EC1_ValFis = New DataColumn("X812_EC1_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC1_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC1_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC1_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC1_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC1_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 1  Valore fiscale")
            Me.Columns.Add(dcX812_EC1_ValFis)

            dcX812_EC2_ValCiv = New DataColumn("X812_EC2_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC2_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC2_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC2_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC2_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC2_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 2  Valore civile")
            ' The civil and tax values are System.Decimal, so differences between them are exact.
            ' For example, 1000.50 minus 800.25 gives 200.25 with no binary rounding.
            Me.Columns.Add(dcX812_EC2_ValCiv)

            dcX812_EC2_ValFis = New DataColumn("X812_EC2_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC2_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC2_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC2_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC2_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC2_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 2  Valore fiscale")
            Me.Columns.Add(dcX812_EC2_ValFis)

            dcX812_EC3_ValCiv = New DataColumn("X812_EC3_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC3_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC3_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC3_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC3_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC3_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 3  Valore civile")
            ' No expression column in this schema derives ValFis from the civil value or the
            ' reverse. The two values of a row are set independently, and nothing requires them to
            ' match.
            Me.Columns.Add(dcX812_EC3_ValCiv)

            dcX812_EC3_ValFis = New DataColumn("X812_EC3_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC3_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC3_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC3_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC3_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC3_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 3  Valore fiscale")
            Me.Columns.Add(dcX812_EC3_ValFis)

            dcX812_EC4_ValCiv = New DataColumn("X812_EC4_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC4_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC4_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC4_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC4_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC4_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 4  Valore civile")
            Me.Columns.Add(dcX812_EC4_ValCiv)

            dcX812_EC4_ValFis = New DataColumn("X812_EC4_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC4_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC4_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC4_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC4_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC4_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 4  Valore fiscale")
            Me.Columns.Add(dcX812_EC4_ValFis)

            dcX812_EC5_ValCiv = New DataColumn("X812_EC5_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC5_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC5_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC5_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC5_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC5_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 5  Valore civile")
            Me.Columns.Add(dcX812_EC5_ValCiv)

            dcX812_EC5_ValFis = New DataColumn("X812_EC5_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC5_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC5_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC5_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC5_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC5_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 5  Valore fiscale")
            Me.Columns.Add(dcX812_EC5_ValFis)

            dcX812_EC6_ValCiv = New DataColumn("X812_EC6_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC6_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC6_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC6_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC6_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC6_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 6  Valore civile")
            Me.Columns.Add(dcX812_EC6_ValCiv)

            dcX812_EC6_ValFis = New DataColumn("X812_EC6_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC6_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC6_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC6_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC6_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC6_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 6  Valore fiscale")
            ' EC6_ValFis, at ordinal 70, closes the civil and tax block for rows 1 to 6. Row 8
            ' follows at ordinal 71.
            Me.Columns.Add(dcX812_EC6_ValFis)

            ' From row 8 onward the civil-value column ends in _Man, although bridator
            ' ExtDescrizioneOrg still reads "Valore civile". Rows 1 to 6 use _ValCiv instead. Code
            ' that builds a column name from a row number and a fixed suffix must switch suffix
            ' here. Otherwise it asks for names like X812_EC8_ValCiv, which this table never
            ' defines.
            dcX812_EC8_Man = New DataColumn("X812_EC8_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC8_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC8_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC8_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC8_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC8_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 8  Valore civile")
            ' For rows 8 to 11 the _Man and _ValFis columns of row n sit at 55+2n and 56+2n. Row 8
            ' gives 71 and 72, and row 11 gives 77 and 78.
            Me.Columns.Add(dcX812_EC8_Man)

            dcX812_EC8_ValFis = New DataColumn("X812_EC8_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC8_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC8_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC8_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC8_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC8_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 8  Valore fiscale")
            ' The _ValFis suffix is the same for all 16 numbered rows. A loop that composes names
            ' can append "_ValFis" for every row, but it must pick "_ValCiv" or "_Man" for the
            ' civil value according to the row's range.
            Me.Columns.Add(dcX812_EC8_ValFis)

            dcX812_EC9_Man = New DataColumn("X812_EC9_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC9_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC9_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC9_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC9_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC9_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 9  Valore civile")
            Me.Columns.Add(dcX812_EC9_Man)

            dcX812_EC9_ValFis = New DataColumn("X812_EC9_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC9_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC9_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC9_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC9_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC9_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 9  Valore fiscale")
            Me.Columns.Add(dcX812_EC9_ValFis)

            dcX812_EC10_Man = New DataColumn("X812_EC10_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC10_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC10_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC10_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC10_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC10_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 10 Valore civile")
            Me.Columns.Add(dcX812_EC10_Man)

            dcX812_EC10_ValFis = New DataColumn("X812_EC10_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC10_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC10_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC10_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC10_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC10_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 10 Valore fiscale")
            Me.Columns.Add(dcX812_EC10_ValFis)

            dcX812_EC11_Man = New DataColumn("X812_EC11_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC11_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC11_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC11_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC11_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC11_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 11 Valore civile")
            Me.Columns.Add(dcX812_EC11_Man)

            dcX812_EC11_ValFis = New DataColumn("X812_EC11_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC11_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC11_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC11_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC11_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC11_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 11 Valore fiscale")
            Me.Columns.Add(dcX812_EC11_ValFis)

            dcX812_EC13_Man = New DataColumn("X812_EC13_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC13_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC13_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC13_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC13_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC13_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 13 Valore civile")
            ' For rows 13 to 18 the _Man and _ValFis columns of row n sit at 53+2n and 54+2n. Row
            ' 13 gives 79 and 80, and row 18 gives 89 and 90.
            Me.Columns.Add(dcX812_EC13_Man)

            dcX812_EC13_ValFis = New DataColumn("X812_EC13_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC13_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC13_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC13_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC13_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC13_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 13 Valore fiscale")
            Me.Columns.Add(dcX812_EC13_ValFis)

            dcX812_EC14_Man = New DataColumn("X812_EC14_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC14_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC14_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC14_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC14_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC14_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 14 Valore civile")
            Me.Columns.Add(dcX812_EC14_Man)

            dcX812_EC14_ValFis = New DataColumn("X812_EC14_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC14_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC14_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC14_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC14_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC14_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 14 Valore fiscale")
            Me.Columns.Add(dcX812_EC14_ValFis)

            dcX812_EC15_Man = New DataColumn("X812_EC15_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC15_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC15_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC15_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC15_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC15_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 15 Valore civile")
            Me.Columns.Add(dcX812_EC15_Man)

            dcX812_EC15_ValFis = New DataColumn("X812_EC15_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC15_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC15_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC15_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC15_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC15_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 15 Valore fiscale")
            Me.Columns.Add(dcX812_EC15_ValFis)

            dcX812_EC16_Man = New DataColumn("X812_EC16_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC16_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC16_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC16_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC16_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC16_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 16 Valore civile")
            Me.Columns.Add(dcX812_EC16_Man)

            dcX812_EC16_ValFis = New DataColumn("X812_EC16_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC16_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC16_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC16_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC16_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC16_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 16 Valore fiscale")
            Me.Columns.Add(dcX812_EC16_ValFis)

            dcX812_EC17_Man = New DataColumn("X812_EC17_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC17_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC17_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC17_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC17_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC17_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 17 Valore civile")
            ' Ordinals 59 to 90 hold the civil and tax values with no gap. Every civil column,
            ' _ValCiv or _Man, has an odd ordinal, and every _ValFis column has the even ordinal
            ' right after it.
            Me.Columns.Add(dcX812_EC17_Man)

            dcX812_EC17_ValFis = New DataColumn("X812_EC17_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC17_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC17_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC17_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC17_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC17_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 17 Valore fiscale")
            Me.Columns.Add(dcX812_EC17_ValFis)

            dcX812_EC18_Man = New DataColumn("X812_EC18_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC18_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC18_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC18_Man.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC18_Man.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC18_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 18 Valore civile")
            Me.Columns.Add(dcX812_EC18_Man)

            dcX812_EC18_ValFis = New DataColumn("X812_EC18_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX812_EC18_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX812_EC18_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX812_EC18_ValFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX812_EC18_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX812_EC18_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 18 Valore fiscale")
            ' EC18_ValFis is the last column added, at ordinal 90, for 91 columns in all. These
            ' are 6 String, 2 DateTime, 17 Boolean and 66 Decimal columns. The Decimal columns are
            ' the 64 row amounts plus the 2 residual-excess columns.
            Me.Columns.Add(dcX812_EC18_ValFis)

        End Sub
#End Region

    End Class

End Class
