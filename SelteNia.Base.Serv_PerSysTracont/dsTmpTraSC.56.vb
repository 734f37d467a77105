' Defines the column schema of a typed DataTable nested in a typed DataSet. InitClass builds each
' DataColumn with a name, a CLR type and, for strings, a maximum length, attaches the same five
' extended properties to it, and then appends it to the table. The columns form a leading block of
' eleven, then three yearly blocks of one day count and nine amounts each, then a closing block of
' seven amounts. Columns are appended one after another, so their ordinal positions follow the
' order of the statements in InitClass. DataTable enforces none of the extended properties: any
' length, decimal or validity code they record takes effect only where other code reads it.
Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
    Partial Public Class X827FOSocDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Fills the table's Columns collection with all 48 columns in a fixed order. Columns.Add
        ''' throws a DuplicateNameException for a name already present, so running this twice on the
        ''' same table fails at the first column. Every block follows one pattern: create the
        ''' column, set MaxLength if it is a string, add the five extended properties, then add the
        ''' column. As a result, a column joins the table only once its metadata is complete.
        ''' </summary>
        Private Sub InitClass()
            ' The third constructor argument is the column expression. Passing Nothing makes this
            ' a stored column rather than a computed one. MappingType.Element writes the values as
            ' child elements when the DataSet is serialized to XML. No MaxLength is set, so this
            ' string column keeps the DataColumn default of -1 and accepts text of any length,
            ' while its ExtLenCampoOrg is 0.
            dcX827_DB7602023TCO = New System.Data.DataColumn("X827_DB7602023TCO", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ExtendedProperties is a key/value collection that rejects a duplicate key with an
            ' ArgumentException. Each of the five keys can therefore be added only once per
            ' column, and changing a value later means assigning by key rather than calling Add
            ' again.
            dcX827_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            dcX827_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            ' ExtLenDec is 2 on every column in this method, including strings, dates and the
            ' Boolean. Reading it does not tell a caller whether the column holds a decimal value;
            ' the column's DataType does.
            dcX827_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' ExtDescrizioneOrg holds a readable label, not the column name. Several columns share
            ' the same label, for example "Giorni" in each yearly block, so the label cannot serve
            ' as a lookup key.
            dcX827_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "OPERATIVITA' E DET. REDDITO IMPONIBILE")
            ' From this Add onward the column's ordinal is fixed by its place in the sequence. If
            ' the table starts with no columns, this one is at index 0, X827_FLAG at 1,
            ' X827_Chiave at 2, and so on.
            Me.Columns.Add(dcX827_DB7602023TCO)
            dcX827_FLAG = New System.Data.DataColumn("X827_FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is checked when a value is assigned. Setting this field to a two-character
            ' string such as "AB" raises an ArgumentException, while a single character or DBNull
            ' is accepted.
            dcX827_FLAG.MaxLength = 1
            ' ExtTipoCampoOrg is 1 only on this column. The code 2 appears on String, Date and
            ' Decimal columns alike, so the code groups columns rather than reflecting their .NET
            ' type.
            dcX827_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            dcX827_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX827_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX827_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            Me.Columns.Add(dcX827_FLAG)
            ' This method declares no primary key or unique constraint. X827_Chiave and the other
            ' columns whose labels mention CHIAVE are plain nullable columns here, so the table
            ' does not reject duplicate or missing values in them.
            dcX827_Chiave = New System.Data.DataColumn("X827_Chiave", GetType(String), Nothing, System.Data.MappingType.Element)
            ' At most two characters. ExtLenCampoOrg mirrors MaxLength here, as it does on every
            ' string column in this method that sets MaxLength.
            dcX827_Chiave.MaxLength = 2
            dcX827_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX827_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX827_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX827_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            Me.Columns.Add(dcX827_Chiave)
            dcX827_CodFis = New System.Data.DataColumn("X827_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            ' An 11-character value such as "12345678901" fits. A 16-character string is rejected
            ' with an ArgumentException on assignment. Allowing longer values means raising
            ' MaxLength, and keeping ExtLenCampoOrg in step means changing it as well.
            dcX827_CodFis.MaxLength = 11
            dcX827_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX827_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            dcX827_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX827_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            Me.Columns.Add(dcX827_CodFis)
            ' Capped at one character like X827_FLAG, so a two-character value such as "10" fails
            ' on assignment.
            dcX827_SubIns = New System.Data.DataColumn("X827_SubIns", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX827_SubIns.MaxLength = 1
            dcX827_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX827_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX827_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX827_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            Me.Columns.Add(dcX827_SubIns)
            ' Date columns have no length limit, so the ExtLenCampoOrg of 8 is recorded only as
            ' metadata. The column stores a full DateTime, time of day included, and nothing here
            ' truncates the time part or keeps a text form of the date.
            dcX827_IniPer = New System.Data.DataColumn("X827_IniPer", GetType(Date), Nothing, System.Data.MappingType.Element)
            dcX827_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX827_IniPer.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX827_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            Me.Columns.Add(dcX827_IniPer)
            ' Same settings as X827_IniPer. Nothing in the schema checks that this date is not
            ' earlier than X827_IniPer, so whatever fills the row must keep the two dates in
            ' order.
            dcX827_FinPer = New System.Data.DataColumn("X827_FinPer", GetType(Date), Nothing, System.Data.MappingType.Element)
            dcX827_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX827_FinPer.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX827_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            Me.Columns.Add(dcX827_FinPer)
            ' Being typed Boolean, the column holds True or False rather than a marker character.
            ' A string such as "True" can be converted on assignment, while a value that cannot be
            ' converted to Boolean is rejected.
            dcX827_Simulazione = New System.Data.DataColumn("X827_Simulazione", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            ' DefaultValue makes new rows start with False instead of DBNull, so this field can be
            ' read from a freshly created row without a null check. It is the only column here
            ' with a default; every other column starts as DBNull.
            dcX827_Simulazione.DefaultValue = False
            dcX827_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX827_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX827_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX827_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            Me.Columns.Add(dcX827_Simulazione)
            ' The other key strings carry ExtTipoCampoOrg 4, but this one carries 2, the same code
            ' as the yearly and amount columns. Code that selects key fields by that property will
            ' not pick it up.
            dcX827_TipoDich = New System.Data.DataColumn("X827_TipoDich", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX827_TipoDich.MaxLength = 1
            dcX827_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX827_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX827_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            Me.Columns.Add(dcX827_TipoDich)
            ' The value is a Decimal with ExtLenCampoOrg 1. MaxLength has no effect on Decimal
            ' columns, so nothing here limits bridator magnitude or scale.
            dcX827_SocEnte = New System.Data.DataColumn("X827_SocEnte", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_SocEnte.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_SocEnte.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX827_SocEnte.ExtendedProperties.Add("ExtLenDec", 2)
            ' ExtTipoValidita becomes 3 here, matching X827_A_TipoTras and all three yearly
            ' blocks, while every column before it carries 0. Code that filters columns by this
            ' property will group this one with the yearly data rather than with the key fields.
            dcX827_SocEnte.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_SocEnte.ExtendedProperties.Add("ExtDescrizioneOrg", "Tipo Dichiarazione")
            Me.Columns.Add(dcX827_SocEnte)
            ' One-character cap as on the other single-letter fields. DBNull is still allowed
            ' because AllowDBNull stays at its default of True on every column in this method.
            dcX827_A_TipoTras = New System.Data.DataColumn("X827_A_TipoTras", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX827_A_TipoTras.MaxLength = 1
            dcX827_A_TipoTras.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A_TipoTras.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX827_A_TipoTras.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A_TipoTras.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A_TipoTras.ExtendedProperties.Add("ExtDescrizioneOrg", "Tipo trasferimento")
            Me.Columns.Add(dcX827_A_TipoTras)
            ' The first of three yearly blocks that differ only in the year inside the column
            ' name. Each block starts with this day count and continues with nine Decimal amounts
            ' in the same order, so code that builds these names from a year and a suffix depends
            ' on that exact spelling.
            dcX827_A2020_GG = New System.Data.DataColumn("X827_A2020_GG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The day count is stored as text of at most three characters: "365" fits and "1000"
            ' is rejected. Because the DataType is String, sums and numeric comparisons need an
            ' explicit conversion, and in a sorted DataView "90" comes after "365".
            dcX827_A2020_GG.MaxLength = 3
            dcX827_A2020_GG.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2020_GG.ExtendedProperties.Add("ExtLenCampoOrg", 3)
            dcX827_A2020_GG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2020_GG.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2020_GG.ExtendedProperties.Add("ExtDescrizioneOrg", "Giorni")
            Me.Columns.Add(dcX827_A2020_GG)
            ' Decimal columns have no length limit in DataTable, so the ExtLenCampoOrg of 12 and
            ' ExtLenDec of 2 are not enforced here. A value such as 1234567890123.456 is accepted
            ' and kept with all three decimals.
            dcX827_A2020_Beni = New System.Data.DataColumn("X827_A2020_Beni", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2020_Beni.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2020_Beni.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2020_Beni.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2020_Beni.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2020_Beni.ExtendedProperties.Add("ExtDescrizioneOrg", "Titoli e crediti")
            Me.Columns.Add(dcX827_A2020_Beni)
            dcX827_A2020_Imm = New System.Data.DataColumn("X827_A2020_Imm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2020_Imm.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2020_Imm.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2020_Imm.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2020_Imm.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2020_Imm.ExtendedProperties.Add("ExtDescrizioneOrg", "Immobili ed altri beni")
            Me.Columns.Add(dcX827_A2020_Imm)
            dcX827_A2020_ImmA10 = New System.Data.DataColumn("X827_A2020_ImmA10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2020_ImmA10.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2020_ImmA10.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2020_ImmA10.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2020_ImmA10.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2020_ImmA10.ExtendedProperties.Add("ExtDescrizioneOrg", "Immobili A/10")
            Me.Columns.Add(dcX827_A2020_ImmA10)
            dcX827_A2020_ImmAb = New System.Data.DataColumn("X827_A2020_ImmAb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2020_ImmAb.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2020_ImmAb.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2020_ImmAb.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2020_ImmAb.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2020_ImmAb.ExtendedProperties.Add("ExtDescrizioneOrg", "Immobili abitativi")
            Me.Columns.Add(dcX827_A2020_ImmAb)
            dcX827_A2020_Altre = New System.Data.DataColumn("X827_A2020_Altre", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2020_Altre.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2020_Altre.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2020_Altre.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2020_Altre.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2020_Altre.ExtendedProperties.Add("ExtDescrizioneOrg", "Altre immobilizzazioni")
            Me.Columns.Add(dcX827_A2020_Altre)
            dcX827_A2020_Comuni = New System.Data.DataColumn("X827_A2020_Comuni", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2020_Comuni.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2020_Comuni.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2020_Comuni.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2020_Comuni.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2020_Comuni.ExtendedProperties.Add("ExtDescrizioneOrg", "Beni piccoli comuni")
            Me.Columns.Add(dcX827_A2020_Comuni)
            ' Each year's Ricavi amount is a separate stored column from X827_RicVendPrest and
            ' X827_AltriRicavi in the closing block. No Expression links them, so the table
            ' derives none of these values from the others.
            dcX827_A2020_Ricavi = New System.Data.DataColumn("X827_A2020_Ricavi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2020_Ricavi.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2020_Ricavi.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2020_Ricavi.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2020_Ricavi.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2020_Ricavi.ExtendedProperties.Add("ExtDescrizioneOrg", "Ricavi")
            Me.Columns.Add(dcX827_A2020_Ricavi)
            ' A plain Decimal like the other amounts. A negative value is accepted, since neither
            ' the DataType nor any constraint here restricts the sign.
            dcX827_A2020_IncRim = New System.Data.DataColumn("X827_A2020_IncRim", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2020_IncRim.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2020_IncRim.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2020_IncRim.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2020_IncRim.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2020_IncRim.ExtendedProperties.Add("ExtDescrizioneOrg", "Incremento rimanenze")
            Me.Columns.Add(dcX827_A2020_IncRim)
            dcX827_A2020_Prov = New System.Data.DataColumn("X827_A2020_Prov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2020_Prov.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2020_Prov.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2020_Prov.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2020_Prov.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2020_Prov.ExtendedProperties.Add("ExtDescrizioneOrg", "Proventi")
            ' Inserting a column anywhere before this point shifts the ordinal of every later
            ' column, which affects code that reads rows by index rather than by name.
            Me.Columns.Add(dcX827_A2020_Prov)
            ' This is the second yearly block. Bridator layout and metadata are identical to the first,
            ' with only the year in the column name changed.
            dcX827_A2021_GG = New System.Data.DataColumn("X827_A2021_GG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Each yearly block is written out literally rather than generated from a year. A
            ' change to one block's lengths or codes is therefore not carried over to the others
            ' and has to be repeated in each block.
            dcX827_A2021_GG.MaxLength = 3
            dcX827_A2021_GG.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2021_GG.ExtendedProperties.Add("ExtLenCampoOrg", 3)
            dcX827_A2021_GG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2021_GG.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2021_GG.ExtendedProperties.Add("ExtDescrizioneOrg", "Giorni")
            Me.Columns.Add(dcX827_A2021_GG)
            dcX827_A2021_Beni = New System.Data.DataColumn("X827_A2021_Beni", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2021_Beni.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2021_Beni.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2021_Beni.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2021_Beni.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2021_Beni.ExtendedProperties.Add("ExtDescrizioneOrg", "Titoli e crediti")
            Me.Columns.Add(dcX827_A2021_Beni)
            dcX827_A2021_Imm = New System.Data.DataColumn("X827_A2021_Imm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2021_Imm.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2021_Imm.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2021_Imm.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2021_Imm.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2021_Imm.ExtendedProperties.Add("ExtDescrizioneOrg", "Immobili ed altri beni")
            Me.Columns.Add(dcX827_A2021_Imm)
            dcX827_A2021_ImmA10 = New System.Data.DataColumn("X827_A2021_ImmA10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2021_ImmA10.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2021_ImmA10.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2021_ImmA10.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2021_ImmA10.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2021_ImmA10.ExtendedProperties.Add("ExtDescrizioneOrg", "Immobili A/10")
            Me.Columns.Add(dcX827_A2021_ImmA10)
            dcX827_A2021_ImmAb = New System.Data.DataColumn("X827_A2021_ImmAb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2021_ImmAb.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2021_ImmAb.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2021_ImmAb.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2021_ImmAb.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2021_ImmAb.ExtendedProperties.Add("ExtDescrizioneOrg", "Immobili abitativi")
            Me.Columns.Add(dcX827_A2021_ImmAb)
            dcX827_A2021_Altre = New System.Data.DataColumn("X827_A2021_Altre", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2021_Altre.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2021_Altre.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2021_Altre.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2021_Altre.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2021_Altre.ExtendedProperties.Add("ExtDescrizioneOrg", "Altre immobilizzazioni")
            Me.Columns.Add(dcX827_A2021_Altre)
            dcX827_A2021_Comuni = New System.Data.DataColumn("X827_A2021_Comuni", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2021_Comuni.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2021_Comuni.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2021_Comuni.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2021_Comuni.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2021_Comuni.ExtendedProperties.Add("ExtDescrizioneOrg", "Beni piccoli comuni")
            Me.Columns.Add(dcX827_A2021_Comuni)
            dcX827_A2021_Ricavi = New System.Data.DataColumn("X827_A2021_Ricavi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2021_Ricavi.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2021_Ricavi.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2021_Ricavi.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2021_Ricavi.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2021_Ricavi.ExtendedProperties.Add("ExtDescrizioneOrg", "Ricavi")
            Me.Columns.Add(dcX827_A2021_Ricavi)
            dcX827_A2021_IncRim = New System.Data.DataColumn("X827_A2021_IncRim", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2021_IncRim.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2021_IncRim.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2021_IncRim.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2021_IncRim.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2021_IncRim.ExtendedProperties.Add("ExtDescrizioneOrg", "Incremento rimanenze")
            Me.Columns.Add(dcX827_A2021_IncRim)
            dcX827_A2021_Prov = New System.Data.DataColumn("X827_A2021_Prov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2021_Prov.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2021_Prov.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2021_Prov.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2021_Prov.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2021_Prov.ExtendedProperties.Add("ExtDescrizioneOrg", "Proventi")
            Me.Columns.Add(dcX827_A2021_Prov)
            ' The 2022 block repeats the same ten-column layout. If the table starts empty, this
            ' day count sits at ordinal 31: eleven leading columns plus two blocks of ten, counted
            ' from zero.
            dcX827_A2022_GG = New System.Data.DataColumn("X827_A2022_GG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX827_A2022_GG.MaxLength = 3
            dcX827_A2022_GG.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2022_GG.ExtendedProperties.Add("ExtLenCampoOrg", 3)
            dcX827_A2022_GG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2022_GG.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2022_GG.ExtendedProperties.Add("ExtDescrizioneOrg", "Giorni")
            Me.Columns.Add(dcX827_A2022_GG)
            dcX827_A2022_Beni = New System.Data.DataColumn("X827_A2022_Beni", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2022_Beni.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2022_Beni.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2022_Beni.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2022_Beni.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2022_Beni.ExtendedProperties.Add("ExtDescrizioneOrg", "Titoli e crediti")
            Me.Columns.Add(dcX827_A2022_Beni)
            dcX827_A2022_Imm = New System.Data.DataColumn("X827_A2022_Imm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2022_Imm.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2022_Imm.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2022_Imm.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2022_Imm.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2022_Imm.ExtendedProperties.Add("ExtDescrizioneOrg", "Immobili ed altri beni")
            Me.Columns.Add(dcX827_A2022_Imm)
            dcX827_A2022_ImmA10 = New System.Data.DataColumn("X827_A2022_ImmA10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2022_ImmA10.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2022_ImmA10.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2022_ImmA10.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2022_ImmA10.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2022_ImmA10.ExtendedProperties.Add("ExtDescrizioneOrg", "Immobili A/10")
            Me.Columns.Add(dcX827_A2022_ImmA10)
            dcX827_A2022_ImmAb = New System.Data.DataColumn("X827_A2022_ImmAb", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2022_ImmAb.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2022_ImmAb.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2022_ImmAb.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2022_ImmAb.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2022_ImmAb.ExtendedProperties.Add("ExtDescrizioneOrg", "Immobili abitativi")
            Me.Columns.Add(dcX827_A2022_ImmAb)
            dcX827_A2022_Altre = New System.Data.DataColumn("X827_A2022_Altre", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2022_Altre.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2022_Altre.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2022_Altre.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2022_Altre.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2022_Altre.ExtendedProperties.Add("ExtDescrizioneOrg", "Altre immobilizzazioni")
            Me.Columns.Add(dcX827_A2022_Altre)
            dcX827_A2022_Comuni = New System.Data.DataColumn("X827_A2022_Comuni", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2022_Comuni.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2022_Comuni.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2022_Comuni.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2022_Comuni.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2022_Comuni.ExtendedProperties.Add("ExtDescrizioneOrg", "Beni piccoli comuni")
            Me.Columns.Add(dcX827_A2022_Comuni)
            dcX827_A2022_Ricavi = New System.Data.DataColumn("X827_A2022_Ricavi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2022_Ricavi.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2022_Ricavi.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2022_Ricavi.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2022_Ricavi.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2022_Ricavi.ExtendedProperties.Add("ExtDescrizioneOrg", "Ricavi")
            Me.Columns.Add(dcX827_A2022_Ricavi)
            dcX827_A2022_IncRim = New System.Data.DataColumn("X827_A2022_IncRim", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2022_IncRim.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2022_IncRim.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2022_IncRim.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2022_IncRim.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2022_IncRim.ExtendedProperties.Add("ExtDescrizioneOrg", "Incremento rimanenze")
            Me.Columns.Add(dcX827_A2022_IncRim)
            ' Last yearly column, at ordinal 40 when the table starts empty. With it the three
            ' yearly blocks add thirty columns to the eleven leading ones.
            dcX827_A2022_Prov = New System.Data.DataColumn("X827_A2022_Prov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_A2022_Prov.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_A2022_Prov.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_A2022_Prov.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_A2022_Prov.ExtendedProperties.Add("ExtTipoValidita", 3)
            dcX827_A2022_Prov.ExtendedProperties.Add("ExtDescrizioneOrg", "Proventi")
            Me.Columns.Add(dcX827_A2022_Prov)
            ' Opens the closing block of seven Decimal amounts, the only columns with
            ' ExtTipoValidita 1. As with the yearly amounts, DataTable does not check their length
            ' and decimal metadata.
            dcX827_RicVendPrest = New System.Data.DataColumn("X827_RicVendPrest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_RicVendPrest.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_RicVendPrest.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_RicVendPrest.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_RicVendPrest.ExtendedProperties.Add("ExtTipoValidita", 1)
            dcX827_RicVendPrest.ExtendedProperties.Add("ExtDescrizioneOrg", "Ricavi delle vendite e prestazioni")
            Me.Columns.Add(dcX827_RicVendPrest)
            ' The variation columns can hold negative values, because Decimal is signed and
            ' nothing in the column setup limits the range.
            dcX827_VarRimLav = New System.Data.DataColumn("X827_VarRimLav", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_VarRimLav.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_VarRimLav.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_VarRimLav.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_VarRimLav.ExtendedProperties.Add("ExtTipoValidita", 1)
            dcX827_VarRimLav.ExtendedProperties.Add("ExtDescrizioneOrg", "Var. rimanenze prod. in corso di lav.")
            Me.Columns.Add(dcX827_VarRimLav)
            dcX827_VarLavOrd = New System.Data.DataColumn("X827_VarLavOrd", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_VarLavOrd.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_VarLavOrd.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_VarLavOrd.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_VarLavOrd.ExtendedProperties.Add("ExtTipoValidita", 1)
            dcX827_VarLavOrd.ExtendedProperties.Add("ExtDescrizioneOrg", "Var. lavori in corso su ordinazione")
            Me.Columns.Add(dcX827_VarLavOrd)
            ' The position of this column and X827_ProventiFin, not their labels, fixes their
            ' ordinals at 44 and 45 when the table starts empty.
            dcX827_AltriRicavi = New System.Data.DataColumn("X827_AltriRicavi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_AltriRicavi.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_AltriRicavi.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_AltriRicavi.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_AltriRicavi.ExtendedProperties.Add("ExtTipoValidita", 1)
            dcX827_AltriRicavi.ExtendedProperties.Add("ExtDescrizioneOrg", "Altri ricavi e proventi della prod.")
            Me.Columns.Add(dcX827_AltriRicavi)
            dcX827_ProventiFin = New System.Data.DataColumn("X827_ProventiFin", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_ProventiFin.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_ProventiFin.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_ProventiFin.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_ProventiFin.ExtendedProperties.Add("ExtTipoValidita", 1)
            dcX827_ProventiFin.ExtendedProperties.Add("ExtDescrizioneOrg", "Proventi finanziari")
            Me.Columns.Add(dcX827_ProventiFin)
            dcX827_VarRimMatPrime = New System.Data.DataColumn("X827_VarRimMatPrime", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_VarRimMatPrime.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_VarRimMatPrime.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_VarRimMatPrime.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_VarRimMatPrime.ExtendedProperties.Add("ExtTipoValidita", 1)
            dcX827_VarRimMatPrime.ExtendedProperties.Add("ExtDescrizioneOrg", "Var. rimanenze materie prime")
            Me.Columns.Add(dcX827_VarRimMatPrime)
            dcX827_VarRimMerci = New System.Data.DataColumn("X827_VarRimMerci", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX827_VarRimMerci.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX827_VarRimMerci.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX827_VarRimMerci.ExtendedProperties.Add("ExtLenDec", 2)
            dcX827_VarRimMerci.ExtendedProperties.Add("ExtTipoValidita", 1)
            dcX827_VarRimMerci.ExtendedProperties.Add("ExtDescrizioneOrg", "Var. rimanenze merci")
            ' After this Add the table holds 48 columns if it started empty, the last at ordinal
            ' 47. Appending a new column after this point leaves all earlier ordinals unchanged,
            ' whereas inserting one earlier shifts every column behind it.
            Me.Columns.Add(dcX827_VarRimMerci)
        End Sub

    End Class

End Class
