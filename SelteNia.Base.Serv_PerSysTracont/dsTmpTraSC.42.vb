Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlClient


Partial Public Class dsTmpTraSC
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class X813ECEntiDataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' InitClass adds every column in one fixed sequence. DataColumnCollection numbers columns in
    ''' the order they are added, so moving, inserting or removing a block shifts the ordinal of
    ''' every later column, and code that pairs record fields with columns by position would then
    ''' pair the wrong ones. Running InitClass a second time on the same table throws
    ''' DuplicateNameException at the first Columns.Add, because the names are already present.
    ''' </summary>
    Private Sub InitClass()
      ' This is the only column with 0 for both ExtTipoCampoOrg and ExtLenCampoOrg, and it has no
      ' MaxLength, so it keeps the default of -1 and accepts strings of any length. The Nothing
      ' expression makes it a stored column rather than a computed one. MappingType.Element writes
      ' it as a child element in DataSet XML output.
      Me.dcX813_DB7602023TCO = New System.Data.DataColumn("X813_DB7602023TCO", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' ExtendedProperties is a PropertyCollection, which is a Hashtable, so a second Add with the
      ' same key on the same column throws ArgumentException. Each key therefore appears exactly
      ' once per column, and changing a value means using the indexer, not another Add. The
      ' literal 0 is boxed as Integer, so a reader must unbox it as Integer; DirectCast to Short
      ' or Long fails.
      Me.dcX813_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)                      'Minimo lenght fissa)
      Me.dcX813_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)                              'Minimo lenght fissa)
      ' The note limits ExtLenDec to the varbinary type, so on this string column, as on the date
      ' and Boolean columns, the value 2 has no stated role. It is still added here, so the key
      ' exists on every column in the table.
      Me.dcX813_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      ' Every column in this table uses 0. According to the note, 0 sets none of the flags 1, 2, 4
      ' and 8, and 15 is 1 + 2 + 4 + 8, all flags together. A value such as 3 would combine 1 and
      ' 2.
      Me.dcX813_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "EX QUADRO EC ENTI (Contabilita')")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_DB7602023TCO)

      ' This is the first column with an enforced width. From here to TipoDich, each string column
      ' sets MaxLength equal to bridator ExtLenCampoOrg.
      Me.dcX813_FLAG = New System.Data.DataColumn("X813_FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' MaxLength matches ExtLenCampoOrg (1). On a string column, DataColumn rejects a longer
      ' value with ArgumentException at assignment time, so a value taken from a record must fit
      ' in one character before it is stored. If only one of the two numbers is changed, the
      ' metadata and the enforced limit stop agreeing.
      Me.dcX813_FLAG.MaxLength = 1
      Me.dcX813_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)                      'Minimo lenght fissa)
      Me.dcX813_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)                              'Minimo lenght fissa)
      Me.dcX813_FLAG.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")         'Descrizione Originale del Campo DB
      ' The column is attached only here. Any extended property added after this line would still
      ' reach the same DataColumn object, since the collection keeps a reference to the object
      ' rather than a copy.
      Me.Columns.Add(Me.dcX813_FLAG)

      ' The type is 4 with length 2, and MaxLength 2 enforces the same width, so a third character
      ' raises ArgumentException on assignment. The description is "KEY", but like the other key
      ' marks it sets no constraint on the table.
      Me.dcX813_Chiave = New System.Data.DataColumn("X813_Chiave", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcX813_Chiave.MaxLength = 2
      Me.dcX813_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)                      'Minimo lenght fissa)
      Me.dcX813_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)                              'Minimo lenght fissa)
      Me.dcX813_Chiave.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_Chiave)

      ' InitClass sets no PrimaryKey and no Unique constraint. The "(CHIAVE)" marks on this and
      ' the next key columns are description text only, so the table accepts two rows that repeat
      ' the same CodFis, SubIns, IniPer, FinPer, Simulazione and TipoDich. The column holds at
      ' most 11 characters, matching ExtLenCampoOrg 11.
      Me.dcX813_CodFis = New System.Data.DataColumn("X813_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcX813_CodFis.MaxLength = 11
      Me.dcX813_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)                      'Minimo lenght fissa)
      Me.dcX813_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)                              'Minimo lenght fissa)
      Me.dcX813_CodFis.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_CodFis)

      ' This one-character key column follows the fiscal code. MaxLength 1 and ExtLenCampoOrg 1
      ' must change together, for the reason given on the FLAG column.
      Me.dcX813_SubIns = New System.Data.DataColumn("X813_SubIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcX813_SubIns.MaxLength = 1
      Me.dcX813_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)                      'Minimo lenght fissa)
      Me.dcX813_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)                              'Minimo lenght fissa)
      Me.dcX813_SubIns.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_SubIns)

      ' DateTime column with no DefaultValue, so a new row holds DBNull here until a value is set.
      ' DateTime also keeps the time of day, and nothing in the column limits it to the 8
      ' positions declared in ExtLenCampoOrg.
      Me.dcX813_IniPer = New System.Data.DataColumn("X813_IniPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
      Me.dcX813_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'DateTime)
      Me.dcX813_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)                              'Minimo lenght fissa)
      Me.dcX813_IniPer.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_IniPer)

      ' End date of the period, built exactly like the start date: DateTime, length 8, DBNull
      ' until set. Nothing in the table checks that this date falls after IniPer.
      Me.dcX813_FinPer = New System.Data.DataColumn("X813_FinPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
      Me.dcX813_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'DateTime)
      Me.dcX813_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)                              'Minimo lenght fissa)
      Me.dcX813_FinPer.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_FinPer)

      ' Simulazione is Boolean but carries the "(CHIAVE)" description along with the string and
      ' date key columns.
      Me.dcX813_Simulazione = New System.Data.DataColumn("X813_Simulazione", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      ' With DefaultValue False, a row from NewRow starts at False rather than DBNull, so an unset
      ' flag reads False and IsNull is true only if DBNull is assigned explicitly. Because this
      ' column carries the "(CHIAVE)" description, every new row counts as non-simulation unless
      ' it is set.
      Me.dcX813_Simulazione.DefaultValue = False
      ' The metadata declares type 4 with length 1, the same pair used by the one-character key
      ' strings, while the column itself is Boolean. The table holds only True or False, never a
      ' character. None of the Boolean blocks carry the trailing notes the other blocks have.
      Me.dcX813_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
      Me.dcX813_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
      Me.dcX813_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
      Me.dcX813_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
      Me.dcX813_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
      Me.Columns.Add(Me.dcX813_Simulazione)

      ' TipoDich is a key string of one character. MaxLength 1 rejects longer input on assignment,
      ' exactly as on FLAG and SubIns.
      Me.dcX813_TipoDich = New System.Data.DataColumn("X813_TipoDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
      Me.dcX813_TipoDich.MaxLength = 1
      Me.dcX813_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'DateTime)
      Me.dcX813_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)                              'Minimo lenght fissa)
      Me.dcX813_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_TipoDich)

      ' The Bar flags for rows 1 to 6 are added as one group ahead of the amounts for those rows,
      ' so the six flags take consecutive ordinals. Each defaults to False, like Simulazione.
      Me.dcX813_EC1_Bar = New System.Data.DataColumn("X813_EC1_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC1_Bar.DefaultValue = False
      Me.dcX813_EC1_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
      Me.dcX813_EC1_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
      Me.dcX813_EC1_Bar.ExtendedProperties.Add("ExtLenDec", 2)
      Me.dcX813_EC1_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
      Me.dcX813_EC1_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Beni materiali")
      Me.Columns.Add(Me.dcX813_EC1_Bar)

      ' This flag is the same as EC1_Bar for row 2: Boolean, False by default, type 4 and length
      ' 1.
      Me.dcX813_EC2_Bar = New System.Data.DataColumn("X813_EC2_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC2_Bar.DefaultValue = False
      Me.dcX813_EC2_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
      Me.dcX813_EC2_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
      Me.dcX813_EC2_Bar.ExtendedProperties.Add("ExtLenDec", 2)
      Me.dcX813_EC2_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
      Me.dcX813_EC2_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Impianti e macchinari")
      Me.Columns.Add(Me.dcX813_EC2_Bar)

      Me.dcX813_EC3_Bar = New System.Data.DataColumn("X813_EC3_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC3_Bar.DefaultValue = False
      Me.dcX813_EC3_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
      Me.dcX813_EC3_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
      Me.dcX813_EC3_Bar.ExtendedProperties.Add("ExtLenDec", 2)
      Me.dcX813_EC3_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
      Me.dcX813_EC3_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Fabbricati strumentali")
      Me.Columns.Add(Me.dcX813_EC3_Bar)

      Me.dcX813_EC4_Bar = New System.Data.DataColumn("X813_EC4_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC4_Bar.DefaultValue = False
      Me.dcX813_EC4_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
      Me.dcX813_EC4_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
      Me.dcX813_EC4_Bar.ExtendedProperties.Add("ExtLenDec", 2)
      Me.dcX813_EC4_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
      Me.dcX813_EC4_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Beni immateriali")
      Me.Columns.Add(Me.dcX813_EC4_Bar)

      Me.dcX813_EC5_Bar = New System.Data.DataColumn("X813_EC5_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC5_Bar.DefaultValue = False
      Me.dcX813_EC5_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
      Me.dcX813_EC5_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
      Me.dcX813_EC5_Bar.ExtendedProperties.Add("ExtLenDec", 2)
      Me.dcX813_EC5_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
      Me.dcX813_EC5_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Spese ric. sviluppo")
      Me.Columns.Add(Me.dcX813_EC5_Bar)

      Me.dcX813_EC6_Bar = New System.Data.DataColumn("X813_EC6_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC6_Bar.DefaultValue = False
      Me.dcX813_EC6_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
      Me.dcX813_EC6_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
      Me.dcX813_EC6_Bar.ExtendedProperties.Add("ExtLenDec", 2)
      Me.dcX813_EC6_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
      Me.dcX813_EC6_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Avviamento")
      Me.Columns.Add(Me.dcX813_EC6_Bar)

      ' This amount column has no expression and no DefaultValue, so NewRow leaves it as DBNull
      ' until a value is assigned, which keeps an absent amount distinct from 0. Decimal columns
      ' enforce neither width nor scale: 1234.567 is stored unchanged even though ExtLenDec says
      ' 2, and a value with more than 12 digits is also accepted. ExtLenCampoOrg and ExtLenDec are
      ' metadata only as far as this table is concerned.
      Me.dcX813_EC1_EccPreg = New System.Data.DataColumn("X813_EC1_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC1_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC1_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC1_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC1_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC1_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 1  Eccedenza pregressa")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC1_EccPreg)

      ' Within each row, Decrementi follows Eccedenza pregressa. Rows 1 to 6 all keep that pair
      ' order, with each row's pair placed right after the previous row's pair.
      Me.dcX813_EC1_Dec = New System.Data.DataColumn("X813_EC1_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC1_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC1_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC1_Dec.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC1_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC1_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 1  Decrementi")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC1_Dec)

      ' The row 2 amounts, built the same way as row 1. A new row leaves them as DBNull, not 0.
      Me.dcX813_EC2_EccPreg = New System.Data.DataColumn("X813_EC2_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC2_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC2_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC2_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC2_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC2_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 2  Eccedenza pregressa")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC2_EccPreg)

      Me.dcX813_EC2_Dec = New System.Data.DataColumn("X813_EC2_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC2_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC2_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC2_Dec.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC2_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC2_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 2  Decrementi")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC2_Dec)

      Me.dcX813_EC3_EccPreg = New System.Data.DataColumn("X813_EC3_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC3_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC3_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC3_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC3_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC3_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 3  Eccedenza pregressa")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC3_EccPreg)

      Me.dcX813_EC3_Dec = New System.Data.DataColumn("X813_EC3_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC3_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC3_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC3_Dec.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC3_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC3_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 3  Decrementi")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC3_Dec)

      Me.dcX813_EC4_EccPreg = New System.Data.DataColumn("X813_EC4_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC4_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC4_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC4_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC4_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC4_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 4  Eccedenza pregressa")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC4_EccPreg)

      Me.dcX813_EC4_Dec = New System.Data.DataColumn("X813_EC4_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC4_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC4_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC4_Dec.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC4_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC4_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 4  Decrementi")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC4_Dec)

      Me.dcX813_EC5_EccPreg = New System.Data.DataColumn("X813_EC5_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC5_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC5_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC5_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC5_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC5_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 5  Eccedenza pregressa")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC5_EccPreg)

      Me.dcX813_EC5_Dec = New System.Data.DataColumn("X813_EC5_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC5_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC5_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC5_Dec.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC5_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC5_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 5  Decrementi")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC5_Dec)

      Me.dcX813_EC6_EccPreg = New System.Data.DataColumn("X813_EC6_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC6_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC6_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC6_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC6_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC6_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 6  Eccedenza pregressa")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC6_EccPreg)

      Me.dcX813_EC6_Dec = New System.Data.DataColumn("X813_EC6_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC6_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC6_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC6_Dec.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC6_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC6_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 6  Decrementi")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC6_Dec)

      ' This column and the next one sit between the row 6 amounts and the row 8 flags. Both are
      ' described as FILLER but are Decimal 12/2 columns like the amounts. Removing either one
      ' shifts every later ordinal.
      Me.dcX813_Marchi_EccRes = New System.Data.DataColumn("X813_Marchi_EccRes", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_Marchi_EccRes.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_Marchi_EccRes.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_Marchi_EccRes.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_Marchi_EccRes.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_Marchi_EccRes.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_Marchi_EccRes)

      ' This is the second FILLER amount in this position. Like Marchi_EccRes, it starts as DBNull
      ' in a new row.
      Me.dcX813_Avviam_EccRes = New System.Data.DataColumn("X813_Avviam_EccRes", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_Avviam_EccRes.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_Avviam_EccRes.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_Avviam_EccRes.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_Avviam_EccRes.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_Avviam_EccRes.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_Avviam_EccRes)

      ' The second group starts here. Row numbers go from 6 straight to 8, and the flags for rows
      ' 8 to 11 again come before those rows' amounts, following the same layout as rows 1 to 6.
      Me.dcX813_EC8_Bar = New System.Data.DataColumn("X813_EC8_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC8_Bar.DefaultValue = False
      Me.dcX813_EC8_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
      Me.dcX813_EC8_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
      Me.dcX813_EC8_Bar.ExtendedProperties.Add("ExtLenDec", 2)
      Me.dcX813_EC8_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
      Me.dcX813_EC8_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Opere e servizi ultrannuali")
      Me.Columns.Add(Me.dcX813_EC8_Bar)

      Me.dcX813_EC9_Bar = New System.Data.DataColumn("X813_EC9_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC9_Bar.DefaultValue = False
      Me.dcX813_EC9_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
      Me.dcX813_EC9_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
      Me.dcX813_EC9_Bar.ExtendedProperties.Add("ExtLenDec", 2)
      Me.dcX813_EC9_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
      Me.dcX813_EC9_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Titoli obbligaz. e similari")
      Me.Columns.Add(Me.dcX813_EC9_Bar)

      ' The row 10 flag, in the second group. Row 10 also has EccPreg, Dec, Man and ValFis columns
      ' further down.
      Me.dcX813_EC10_Bar = New System.Data.DataColumn("X813_EC10_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC10_Bar.DefaultValue = False
      Me.dcX813_EC10_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
      Me.dcX813_EC10_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
      Me.dcX813_EC10_Bar.ExtendedProperties.Add("ExtLenDec", 2)
      Me.dcX813_EC10_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
      Me.dcX813_EC10_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Partecipazioni immobilizzate")
      Me.Columns.Add(Me.dcX813_EC10_Bar)

      Me.dcX813_EC11_Bar = New System.Data.DataColumn("X813_EC11_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC11_Bar.DefaultValue = False
      Me.dcX813_EC11_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
      Me.dcX813_EC11_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
      Me.dcX813_EC11_Bar.ExtendedProperties.Add("ExtLenDec", 2)
      Me.dcX813_EC11_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
      Me.dcX813_EC11_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "Partecipazioni del circolante")
      Me.Columns.Add(Me.dcX813_EC11_Bar)

      ' Amounts for rows 8 to 11 follow, in the same Eccedenza pregressa then Decrementi order per
      ' row. Each is Decimal with length 12 and 2 decimals.
      Me.dcX813_EC8_EccPreg = New System.Data.DataColumn("X813_EC8_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC8_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC8_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC8_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC8_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC8_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 8  Eccedenza pregressa")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC8_EccPreg)

      Me.dcX813_EC8_Dec = New System.Data.DataColumn("X813_EC8_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC8_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC8_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC8_Dec.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC8_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC8_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 8  Decrementi")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC8_Dec)

      Me.dcX813_EC9_EccPreg = New System.Data.DataColumn("X813_EC9_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC9_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC9_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC9_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC9_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC9_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 9  Eccedenza pregressa")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC9_EccPreg)

      Me.dcX813_EC9_Dec = New System.Data.DataColumn("X813_EC9_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC9_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC9_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC9_Dec.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC9_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC9_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 9  Decrementi")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC9_Dec)

      Me.dcX813_EC10_EccPreg = New System.Data.DataColumn("X813_EC10_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC10_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC10_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC10_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC10_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC10_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 10 Eccedenza pregressa")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC10_EccPreg)

      Me.dcX813_EC10_Dec = New System.Data.DataColumn("X813_EC10_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC10_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC10_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC10_Dec.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC10_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC10_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 10 Decrementi")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC10_Dec)

      Me.dcX813_EC11_EccPreg = New System.Data.DataColumn("X813_EC11_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC11_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC11_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC11_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC11_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC11_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 11 Eccedenza pregressa")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC11_EccPreg)

      Me.dcX813_EC11_Dec = New System.Data.DataColumn("X813_EC11_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC11_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC11_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC11_Dec.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC11_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC11_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 11 Decrementi")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC11_Dec)

      ' The third group starts here. Row numbers go from 11 to 13, and the flags for rows 13 to 18
      ' come first, all defaulting to False.
      Me.dcX813_EC13_Bar = New System.Data.DataColumn("X813_EC13_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC13_Bar.DefaultValue = False
      Me.dcX813_EC13_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
      Me.dcX813_EC13_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
      Me.dcX813_EC13_Bar.ExtendedProperties.Add("ExtLenDec", 2)
      Me.dcX813_EC13_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
      Me.dcX813_EC13_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "F. do rischi e svalutaz. crediti")
      Me.Columns.Add(Me.dcX813_EC13_Bar)

      Me.dcX813_EC14_Bar = New System.Data.DataColumn("X813_EC14_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC14_Bar.DefaultValue = False
      Me.dcX813_EC14_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
      Me.dcX813_EC14_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
      Me.dcX813_EC14_Bar.ExtendedProperties.Add("ExtLenDec", 2)
      Me.dcX813_EC14_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
      Me.dcX813_EC14_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "F. do spese lavori ciclici")
      Me.Columns.Add(Me.dcX813_EC14_Bar)

      Me.dcX813_EC15_Bar = New System.Data.DataColumn("X813_EC15_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC15_Bar.DefaultValue = False
      Me.dcX813_EC15_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
      Me.dcX813_EC15_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
      Me.dcX813_EC15_Bar.ExtendedProperties.Add("ExtLenDec", 2)
      Me.dcX813_EC15_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
      Me.dcX813_EC15_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "F. do spese ripristino e sost.")
      Me.Columns.Add(Me.dcX813_EC15_Bar)

      Me.dcX813_EC16_Bar = New System.Data.DataColumn("X813_EC16_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC16_Bar.DefaultValue = False
      Me.dcX813_EC16_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
      Me.dcX813_EC16_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
      Me.dcX813_EC16_Bar.ExtendedProperties.Add("ExtLenDec", 2)
      Me.dcX813_EC16_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
      Me.dcX813_EC16_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "F. do op. e concorsi a premio")
      Me.Columns.Add(Me.dcX813_EC16_Bar)

      Me.dcX813_EC17_Bar = New System.Data.DataColumn("X813_EC17_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC17_Bar.DefaultValue = False
      Me.dcX813_EC17_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
      Me.dcX813_EC17_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
      Me.dcX813_EC17_Bar.ExtendedProperties.Add("ExtLenDec", 2)
      Me.dcX813_EC17_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
      Me.dcX813_EC17_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "F. do per imposte ded.")
      Me.Columns.Add(Me.dcX813_EC17_Bar)

      ' The row 18 flag is described as FILLER, but it is still a Boolean defaulting to False and
      ' keeps bridator position in the sequence.
      Me.dcX813_EC18_Bar = New System.Data.DataColumn("X813_EC18_Bar", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC18_Bar.DefaultValue = False
      Me.dcX813_EC18_Bar.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
      Me.dcX813_EC18_Bar.ExtendedProperties.Add("ExtLenCampoOrg", 1)
      Me.dcX813_EC18_Bar.ExtendedProperties.Add("ExtLenDec", 2)
      Me.dcX813_EC18_Bar.ExtendedProperties.Add("ExtTipoValidita", 0)
      Me.dcX813_EC18_Bar.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
      Me.Columns.Add(Me.dcX813_EC18_Bar)

      ' Amounts for rows 13 to 18 follow, keeping the same pair order as the earlier groups.
      Me.dcX813_EC13_EccPreg = New System.Data.DataColumn("X813_EC13_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC13_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC13_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC13_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC13_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC13_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 13 Eccedenza pregressa")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC13_EccPreg)

      Me.dcX813_EC13_Dec = New System.Data.DataColumn("X813_EC13_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC13_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC13_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC13_Dec.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC13_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC13_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 13 Decrementi")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC13_Dec)

      Me.dcX813_EC14_EccPreg = New System.Data.DataColumn("X813_EC14_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC14_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC14_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC14_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC14_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC14_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 14 Eccedenza pregressa")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC14_EccPreg)

      Me.dcX813_EC14_Dec = New System.Data.DataColumn("X813_EC14_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC14_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC14_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC14_Dec.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC14_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC14_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 14 Decrementi")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC14_Dec)

      Me.dcX813_EC15_EccPreg = New System.Data.DataColumn("X813_EC15_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC15_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC15_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC15_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC15_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC15_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 15 Eccedenza pregressa")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC15_EccPreg)

      Me.dcX813_EC15_Dec = New System.Data.DataColumn("X813_EC15_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC15_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC15_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC15_Dec.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC15_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC15_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 15 Decrementi")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC15_Dec)

      Me.dcX813_EC16_EccPreg = New System.Data.DataColumn("X813_EC16_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC16_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC16_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC16_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC16_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC16_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 16 Eccedenza pregressa")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC16_EccPreg)

      Me.dcX813_EC16_Dec = New System.Data.DataColumn("X813_EC16_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC16_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC16_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC16_Dec.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC16_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC16_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 16 Decrementi")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC16_Dec)

      Me.dcX813_EC17_EccPreg = New System.Data.DataColumn("X813_EC17_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC17_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC17_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC17_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC17_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC17_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 17 Eccedenza pregressa")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC17_EccPreg)

      Me.dcX813_EC17_Dec = New System.Data.DataColumn("X813_EC17_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC17_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC17_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC17_Dec.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC17_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC17_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 17 Decrementi")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC17_Dec)

      ' Both row 18 amounts are described as FILLER. They still take two ordinals and start as
      ' DBNull.
      Me.dcX813_EC18_EccPreg = New System.Data.DataColumn("X813_EC18_EccPreg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC18_EccPreg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC18_EccPreg.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC18_EccPreg.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC18_EccPreg.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC18_EccPreg.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC18_EccPreg)

      Me.dcX813_EC18_Dec = New System.Data.DataColumn("X813_EC18_Dec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC18_Dec.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC18_Dec.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC18_Dec.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC18_Dec.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC18_Dec.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC18_Dec)

      ' From here on, each row has a civil value followed by a fiscal value. For rows 1 to 6 the
      ' civil column uses the _ValCiv suffix.
      Me.dcX813_EC1_ValCiv = New System.Data.DataColumn("X813_EC1_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC1_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC1_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC1_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC1_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC1_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 1  Valore civile")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC1_ValCiv)

      ' The fiscal value always follows the civil value of the same row. Both have the same 12/2
      ' metadata, and neither is computed from the other inside the table.
      Me.dcX813_EC1_ValFis = New System.Data.DataColumn("X813_EC1_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC1_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC1_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC1_ValFis.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC1_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC1_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 1  Valore fiscale")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC1_ValFis)

      Me.dcX813_EC2_ValCiv = New System.Data.DataColumn("X813_EC2_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC2_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC2_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC2_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC2_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC2_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 2  Valore civile")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC2_ValCiv)

      Me.dcX813_EC2_ValFis = New System.Data.DataColumn("X813_EC2_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC2_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC2_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC2_ValFis.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC2_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC2_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 2  Valore fiscale")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC2_ValFis)

      Me.dcX813_EC3_ValCiv = New System.Data.DataColumn("X813_EC3_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC3_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC3_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC3_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC3_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC3_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 3  Valore civile")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC3_ValCiv)

      Me.dcX813_EC3_ValFis = New System.Data.DataColumn("X813_EC3_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC3_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC3_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC3_ValFis.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC3_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC3_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 3  Valore fiscale")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC3_ValFis)

      Me.dcX813_EC4_ValCiv = New System.Data.DataColumn("X813_EC4_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC4_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC4_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC4_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC4_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC4_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 4  Valore civile")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC4_ValCiv)

      Me.dcX813_EC4_ValFis = New System.Data.DataColumn("X813_EC4_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC4_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC4_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC4_ValFis.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC4_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC4_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 4  Valore fiscale")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC4_ValFis)

      Me.dcX813_EC5_ValCiv = New System.Data.DataColumn("X813_EC5_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC5_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC5_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC5_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC5_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC5_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 5  Valore civile")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC5_ValCiv)

      Me.dcX813_EC5_ValFis = New System.Data.DataColumn("X813_EC5_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC5_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC5_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC5_ValFis.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC5_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC5_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 5  Valore fiscale")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC5_ValFis)

      Me.dcX813_EC6_ValCiv = New System.Data.DataColumn("X813_EC6_ValCiv", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC6_ValCiv.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC6_ValCiv.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC6_ValCiv.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC6_ValCiv.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC6_ValCiv.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 6  Valore civile")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC6_ValCiv)

      Me.dcX813_EC6_ValFis = New System.Data.DataColumn("X813_EC6_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC6_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC6_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC6_ValFis.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC6_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC6_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 6  Valore fiscale")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC6_ValFis)

      ' From row 8 on, the column whose description reads "Valore civile" is named _Man, while
      ' rows 1 to 6 use _ValCiv for the same description. A lookup that builds the name as
      ' "X813_EC" & n & "_ValCiv" finds a column only for rows 1 to 6. For rows 8 to 18 it must
      ' use _Man, or the civil value is never read or written.
      Me.dcX813_EC8_Man = New System.Data.DataColumn("X813_EC8_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC8_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC8_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC8_Man.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC8_Man.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC8_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 8  Valore civile")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC8_Man)

      ' The fiscal value for row 8 keeps the _ValFis suffix even though bridator civil partner is named
      ' _Man.
      Me.dcX813_EC8_ValFis = New System.Data.DataColumn("X813_EC8_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC8_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC8_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC8_ValFis.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC8_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC8_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 8  Valore fiscale")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC8_ValFis)

      Me.dcX813_EC9_Man = New System.Data.DataColumn("X813_EC9_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC9_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC9_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC9_Man.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC9_Man.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC9_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 9  Valore civile")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC9_Man)

      Me.dcX813_EC9_ValFis = New System.Data.DataColumn("X813_EC9_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC9_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC9_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC9_ValFis.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC9_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC9_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 9  Valore fiscale")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC9_ValFis)

      ' For row 10, as for rows 8 to 18, the civil value is named _Man.
      Me.dcX813_EC10_Man = New System.Data.DataColumn("X813_EC10_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC10_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC10_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC10_Man.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC10_Man.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC10_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 10 Valore civile")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC10_Man)

      Me.dcX813_EC10_ValFis = New System.Data.DataColumn("X813_EC10_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC10_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC10_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC10_ValFis.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC10_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC10_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 10 Valore fiscale")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC10_ValFis)

      Me.dcX813_EC11_Man = New System.Data.DataColumn("X813_EC11_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC11_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC11_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC11_Man.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC11_Man.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC11_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 11 Valore civile")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC11_Man)

      Me.dcX813_EC11_ValFis = New System.Data.DataColumn("X813_EC11_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC11_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC11_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC11_ValFis.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC11_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC11_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 11 Valore fiscale")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC11_ValFis)

      ' Row 13 starts the _Man and _ValFis pairs of the third group. Bridator description still reads
      ' "Valore civile".
      Me.dcX813_EC13_Man = New System.Data.DataColumn("X813_EC13_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC13_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC13_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC13_Man.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC13_Man.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC13_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 13 Valore civile")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC13_Man)

      Me.dcX813_EC13_ValFis = New System.Data.DataColumn("X813_EC13_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC13_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC13_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC13_ValFis.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC13_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC13_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 13 Valore fiscale")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC13_ValFis)

      Me.dcX813_EC14_Man = New System.Data.DataColumn("X813_EC14_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC14_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC14_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC14_Man.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC14_Man.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC14_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 14 Valore civile")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC14_Man)

      Me.dcX813_EC14_ValFis = New System.Data.DataColumn("X813_EC14_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC14_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC14_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC14_ValFis.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC14_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC14_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 14 Valore fiscale")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC14_ValFis)

      Me.dcX813_EC15_Man = New System.Data.DataColumn("X813_EC15_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC15_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC15_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC15_Man.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC15_Man.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC15_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 15 Valore civile")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC15_Man)

      Me.dcX813_EC15_ValFis = New System.Data.DataColumn("X813_EC15_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC15_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC15_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC15_ValFis.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC15_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC15_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 15 Valore fiscale")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC15_ValFis)

      Me.dcX813_EC16_Man = New System.Data.DataColumn("X813_EC16_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC16_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC16_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC16_Man.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC16_Man.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC16_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 16 Valore civile")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC16_Man)

      Me.dcX813_EC16_ValFis = New System.Data.DataColumn("X813_EC16_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC16_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC16_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC16_ValFis.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC16_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC16_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 16 Valore fiscale")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC16_ValFis)

      ' Row 17 is the last row whose civil and fiscal columns carry real descriptions rather than
      ' FILLER.
      Me.dcX813_EC17_Man = New System.Data.DataColumn("X813_EC17_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC17_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC17_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC17_Man.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC17_Man.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC17_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 17 Valore civile")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC17_Man)

      Me.dcX813_EC17_ValFis = New System.Data.DataColumn("X813_EC17_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC17_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC17_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC17_ValFis.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC17_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC17_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "RIGO 17 Valore fiscale")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC17_ValFis)

      ' Row 18 civil and fiscal are both described as FILLER. They are the last two columns, so a
      ' column added after them leaves every existing ordinal unchanged.
      Me.dcX813_EC18_Man = New System.Data.DataColumn("X813_EC18_Man", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC18_Man.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC18_Man.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC18_Man.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC18_Man.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC18_Man.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")         'Descrizione Originale del Campo DB
      Me.Columns.Add(Me.dcX813_EC18_Man)

      Me.dcX813_EC18_ValFis = New System.Data.DataColumn("X813_EC18_ValFis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.dcX813_EC18_ValFis.ExtendedProperties.Add("ExtTipoCampoOrg", 2)                      'VarBinary)
      Me.dcX813_EC18_ValFis.ExtendedProperties.Add("ExtLenCampoOrg", 12)                              'Minimo lenght fissa)
      Me.dcX813_EC18_ValFis.ExtendedProperties.Add("ExtLenDec", 2)                           'Numero di decimali (solo x VARBINARY)
      Me.dcX813_EC18_ValFis.ExtendedProperties.Add("ExtTipoValidita", 0)                     '0: oggi da data inizio periodi; 1PerAnnoEv, 2:PerSempre, 4ById, 8PerPeriodoEv) 15 Tutti + valido x tutti singoli Upd
      Me.dcX813_EC18_ValFis.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")         'Descrizione Originale del Campo DB
      ' This is the last Add in InitClass. After it, Columns.Count includes every column added
      ' above, and a column added later in the code gets the next ordinal.
      Me.Columns.Add(Me.dcX813_EC18_ValFis)

    End Sub

  End Class

End Class
