' Declares, inside a typed dataset, a nested table whose InitClass method lays out 39 columns in a
' fixed order. First come the record-identifying columns (flag, key, tax code, sub-code, period
' dates, simulation and declaration type), then two Boolean switches that decide whether advances
' and credits are carried over. After them come the amount columns, grouped in trios per section
' (RN, IQ, Q49, Q62, Q43, Q48, RM), plus RN and IQ recalculation trios and one closing credit
' column. Each column is built the same way: a DataColumn with a name and CLR type, an optional
' MaxLength or DefaultValue, five metadata entries, then Columns.Add. The dc fields assigned here
' are the same objects placed in Columns, so a reader going through a field or through Columns by
' name sees one instance.
Partial Public Class dsTmpTraSC
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X823RNAccDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds all columns of the table in one fixed order. Columns.Add gives each column bridator
        ''' ordinal in call order, so moving a block shifts the index of every later column for any
        ''' code that reads by position. Run this only once per table instance: a second run adds
        ''' columns whose names already exist, and DataColumnCollection throws on a duplicate name.
        ''' Every column gets the same five ExtendedProperties keys, and adding one key twice to the
        ''' same column throws from PropertyCollection.Add.
        ''' </summary>
        Private Sub InitClass()
            ' This column sets no MaxLength, and bridator ExtTipoCampoOrg and ExtLenCampoOrg are both
            ' zero. It therefore accepts a string of any length, and bridator metadata records no width
            ' to check a value against.
            Me.dcX823_DB7602023TCO = New System.Data.DataColumn("X823_DB7602023TCO", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ExtTipoCampoOrg does not follow the .NET type alone. Decimal and Date columns carry
            ' 2, but so does the one-character string TipoDich. Boolean columns carry 4, as do the
            ' one-character string keys. Code that switches on this value cannot assume it from
            ' DataType, and the reverse also holds.
            Me.dcX823_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            Me.dcX823_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            ' ExtLenDec is 2 on every column in this method, including strings, dates and
            ' Booleans. A nonzero value here therefore does not mark a column as numeric, so any
            ' consumer must also look at DataType.
            Me.dcX823_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            ' ExtTipoValidita is 0 on every column built here, so it does not distinguish any
            ' column of this table from another.
            Me.dcX823_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' Only metadata text is stored. Caption is never set, so DataColumn.Caption falls back
            ' to the column name rather than this description.
            Me.dcX823_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "ACC. VERSATI/CRED. UTILIZZATI NEL 2022")
            ' As the first column added, this one gets ordinal 0.
            Me.Columns.Add(Me.dcX823_DB7602023TCO)

            Me.dcX823_FLAG = New System.Data.DataColumn("X823_FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' DataColumn enforces MaxLength on string columns. Assigning "AB" to this column on a
            ' row throws ArgumentException, so input must be trimmed to one character before it is
            ' stored. The limit matches ExtLenCampoOrg 1.
            Me.dcX823_FLAG.MaxLength = 1
            Me.dcX823_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            Me.dcX823_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX823_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            Me.Columns.Add(Me.dcX823_FLAG)

            Me.dcX823_Chiave = New System.Data.DataColumn("X823_Chiave", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The two-character limit here equals ExtLenCampoOrg, so the enforced limit and the
            ' metadata agree. This column sits at ordinal 2.
            Me.dcX823_Chiave.MaxLength = 2
            Me.dcX823_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX823_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            Me.dcX823_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            Me.Columns.Add(Me.dcX823_Chiave)

            Me.dcX823_CodFis = New System.Data.DataColumn("X823_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            ' An 11-character limit is enforced: a 16-character value assigned to this column
            ' throws rather than being truncated. The metadata width repeats the same 11.
            Me.dcX823_CodFis.MaxLength = 11
            Me.dcX823_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX823_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            Me.dcX823_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            Me.Columns.Add(Me.dcX823_CodFis)

            Me.dcX823_SubIns = New System.Data.DataColumn("X823_SubIns", GetType(String), Nothing, System.Data.MappingType.Element)
            ' A one-character limit is enforced here, at ordinal 4. With key-marked descriptions
            ' on CodFis, SubIns, IniPer, FinPer, Simulazione and TipoDich, this method still sets
            ' no PrimaryKey or unique constraint. Rows that repeat the same combination are
            ' therefore not rejected here.
            Me.dcX823_SubIns.MaxLength = 1
            Me.dcX823_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX823_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX823_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            Me.Columns.Add(Me.dcX823_SubIns)

            ' MaxLength is enforced only for strings, so the width of 8 recorded for this Date
            ' column exists only as metadata. Any Date value is accepted, and a new row holds
            ' DBNull here until it is set.
            Me.dcX823_IniPer = New System.Data.DataColumn("X823_IniPer", GetType(Date), Nothing, System.Data.MappingType.Element)
            Me.dcX823_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX823_IniPer.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            Me.Columns.Add(Me.dcX823_IniPer)

            ' This column is a Date like IniPer, with the same metadata. No constraint in this
            ' table relates the two dates, so an end date earlier than the start date is not
            ' refused by the table.
            Me.dcX823_FinPer = New System.Data.DataColumn("X823_FinPer", GetType(Date), Nothing, System.Data.MappingType.Element)
            Me.dcX823_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX823_FinPer.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            Me.Columns.Add(Me.dcX823_FinPer)

            Me.dcX823_Simulazione = New System.Data.DataColumn("X823_Simulazione", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            ' Because of this default, NewRow fills in False instead of DBNull, so reading the
            ' flag on a fresh row never meets a null. The description speaks of marking with an X,
            ' but the column stores a Boolean, so the one-character width and type code 4 are
            ' metadata only.
            Me.dcX823_Simulazione.DefaultValue = False
            Me.dcX823_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX823_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX823_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            Me.Columns.Add(Me.dcX823_Simulazione)

            Me.dcX823_TipoDich = New System.Data.DataColumn("X823_TipoDich", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The one-character limit is enforced here, but the metadata type code is 2 rather
            ' than the 4 used by the other one-character key strings. Logic that groups key
            ' columns by ExtTipoCampoOrg would place this one with the amounts and dates.
            Me.dcX823_TipoDich.MaxLength = 1
            Me.dcX823_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX823_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            Me.Columns.Add(Me.dcX823_TipoDich)

            ' By bridator description, marking this flag means the advances are not carried over. The
            ' False default therefore leaves a new row set to transfer them until someone marks
            ' it.
            Me.dcX823_TraAcc = New System.Data.DataColumn("X823_TraAcc", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            ' Boolean columns get False from NewRow instead of DBNull, the same as Simulazione.
            Me.dcX823_TraAcc.DefaultValue = False
            Me.dcX823_TraAcc.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX823_TraAcc.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX823_TraAcc.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_TraAcc.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_TraAcc.ExtendedProperties.Add("ExtDescrizioneOrg", "Barrare con X per non trasferire gli")
            Me.Columns.Add(Me.dcX823_TraAcc)

            Me.dcX823_TraCre = New System.Data.DataColumn("X823_TraCre", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            ' This column mirrors TraAcc for credits, per its description, and has the same False
            ' default. A new row is therefore set to carry credits over until the flag is marked.
            Me.dcX823_TraCre.DefaultValue = False
            Me.dcX823_TraCre.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX823_TraCre.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX823_TraCre.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_TraCre.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_TraCre.ExtendedProperties.Add("ExtDescrizioneOrg", "Barrare con X per non trasferire i")
            Me.Columns.Add(Me.dcX823_TraCre)

            ' Amount columns set no DefaultValue, so each holds DBNull on a new row until
            ' assigned. Readers must test for DBNull before converting. The width of 15 with 2
            ' decimals is metadata only; the Decimal type accepts larger values.
            Me.dcX823_RN_ImpVer_1 = New System.Data.DataColumn("X823_RN_ImpVer_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_RN_ImpVer_1.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_RN_ImpVer_1.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            Me.dcX823_RN_ImpVer_1.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_RN_ImpVer_1.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_RN_ImpVer_1.ExtendedProperties.Add("ExtDescrizioneOrg", "I Acconto dovuto *")
            Me.Columns.Add(Me.dcX823_RN_ImpVer_1)

            ' Second of the RN due-advance pair. It matches the first in width 15 and decimals 2,
            ' so the two can be handled by one rule.
            Me.dcX823_RN_ImpVer_2 = New System.Data.DataColumn("X823_RN_ImpVer_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_RN_ImpVer_2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_RN_ImpVer_2.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            Me.dcX823_RN_ImpVer_2.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_RN_ImpVer_2.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_RN_ImpVer_2.ExtendedProperties.Add("ExtDescrizioneOrg", "II Acconto dovuto *")
            Me.Columns.Add(Me.dcX823_RN_ImpVer_2)

            ' The third column of each section trio is the credit used in the F24 form and is
            ' recorded one step narrower than the two advances: width 12 instead of 15. The same
            ' 15, 15, 12 pattern repeats for every ImpVer and IQ, Q49, Q62, Q43, Q48 and RM trio
            ' below.
            Me.dcX823_RN_ImpVer_3 = New System.Data.DataColumn("X823_RN_ImpVer_3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_RN_ImpVer_3.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_RN_ImpVer_3.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX823_RN_ImpVer_3.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_RN_ImpVer_3.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_RN_ImpVer_3.ExtendedProperties.Add("ExtDescrizioneOrg", "Credito utilizzato nel mod. F24 *")
            Me.Columns.Add(Me.dcX823_RN_ImpVer_3)

            ' The recalculation trio is recalculated income, recalculated tax and recalculated
            ' advance. All three are recorded at width 12, unlike the ImpVer trio above, whose
            ' first two columns are 15.
            Me.dcX823_RN_RidAcc_1 = New System.Data.DataColumn("X823_RN_RidAcc_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_RN_RidAcc_1.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_RN_RidAcc_1.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX823_RN_RidAcc_1.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_RN_RidAcc_1.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_RN_RidAcc_1.ExtendedProperties.Add("ExtDescrizioneOrg", "Reddito complessivo rideterminato")
            Me.Columns.Add(Me.dcX823_RN_RidAcc_1)

            ' Middle of the RN recalculation trio, with width 12 and decimals 2 like its
            ' neighbours. Its description text is identical to IQ_RidAcc_2, so it cannot be told
            ' apart by description.
            Me.dcX823_RN_RidAcc_2 = New System.Data.DataColumn("X823_RN_RidAcc_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_RN_RidAcc_2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_RN_RidAcc_2.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX823_RN_RidAcc_2.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_RN_RidAcc_2.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_RN_RidAcc_2.ExtendedProperties.Add("ExtDescrizioneOrg", "Imposta rideterminata")
            Me.Columns.Add(Me.dcX823_RN_RidAcc_2)

            ' Last column of the RN recalculation trio, at ordinal 16. Its description matches
            ' IQ_RidAcc_3 exactly.
            Me.dcX823_RN_RidAcc_3 = New System.Data.DataColumn("X823_RN_RidAcc_3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_RN_RidAcc_3.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_RN_RidAcc_3.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX823_RN_RidAcc_3.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_RN_RidAcc_3.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_RN_RidAcc_3.ExtendedProperties.Add("ExtDescrizioneOrg", "Acconto rideterminato")
            Me.Columns.Add(Me.dcX823_RN_RidAcc_3)

            ' The IQ section repeats the RN ImpVer layout column for column. Only the trailing
            ' asterisk in the RN descriptions differs, so metadata alone separates the two
            ' sections by that one character.
            Me.dcX823_IQ_ImpVer_1 = New System.Data.DataColumn("X823_IQ_ImpVer_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_IQ_ImpVer_1.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_IQ_ImpVer_1.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            Me.dcX823_IQ_ImpVer_1.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_IQ_ImpVer_1.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_IQ_ImpVer_1.ExtendedProperties.Add("ExtDescrizioneOrg", "I Acconto dovuto")
            Me.Columns.Add(Me.dcX823_IQ_ImpVer_1)

            ' Second IQ due advance, width 15, paired with IQ_ImpVer_1 exactly as the RN pair is.
            Me.dcX823_IQ_ImpVer_2 = New System.Data.DataColumn("X823_IQ_ImpVer_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_IQ_ImpVer_2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_IQ_ImpVer_2.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            Me.dcX823_IQ_ImpVer_2.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_IQ_ImpVer_2.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_IQ_ImpVer_2.ExtendedProperties.Add("ExtDescrizioneOrg", "II Acconto dovuto")
            Me.Columns.Add(Me.dcX823_IQ_ImpVer_2)

            ' The IQ credit column follows the RN pattern: width 12 against 15 for the two
            ' advances.
            Me.dcX823_IQ_ImpVer_3 = New System.Data.DataColumn("X823_IQ_ImpVer_3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_IQ_ImpVer_3.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_IQ_ImpVer_3.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX823_IQ_ImpVer_3.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_IQ_ImpVer_3.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_IQ_ImpVer_3.ExtendedProperties.Add("ExtDescrizioneOrg", "Credito utilizzato nel mod. F24")
            Me.Columns.Add(Me.dcX823_IQ_ImpVer_3)

            ' For IQ the recalculated base is the production value rather than total income. Bridator
            ' width and decimals match the RN RidAcc columns.
            Me.dcX823_IQ_RidAcc_1 = New System.Data.DataColumn("X823_IQ_RidAcc_1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_IQ_RidAcc_1.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_IQ_RidAcc_1.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX823_IQ_RidAcc_1.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_IQ_RidAcc_1.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_IQ_RidAcc_1.ExtendedProperties.Add("ExtDescrizioneOrg", "Valore della produzione rideterminato")
            Me.Columns.Add(Me.dcX823_IQ_RidAcc_1)

            ' Its description is identical to RN_RidAcc_2; only the column name tells the sections
            ' apart.
            Me.dcX823_IQ_RidAcc_2 = New System.Data.DataColumn("X823_IQ_RidAcc_2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_IQ_RidAcc_2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_IQ_RidAcc_2.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX823_IQ_RidAcc_2.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_IQ_RidAcc_2.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_IQ_RidAcc_2.ExtendedProperties.Add("ExtDescrizioneOrg", "Imposta rideterminata")
            Me.Columns.Add(Me.dcX823_IQ_RidAcc_2)

            ' This ends the IQ recalculation trio at ordinal 22. Every column that follows belongs
            ' to a plain due-advance trio.
            Me.dcX823_IQ_RidAcc_3 = New System.Data.DataColumn("X823_IQ_RidAcc_3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_IQ_RidAcc_3.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_IQ_RidAcc_3.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX823_IQ_RidAcc_3.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_IQ_RidAcc_3.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_IQ_RidAcc_3.ExtendedProperties.Add("ExtDescrizioneOrg", "Acconto rideterminato")
            Me.Columns.Add(Me.dcX823_IQ_RidAcc_3)

            ' Starting here, the Q49, Q62, Q43, Q48 and RM trios carry identical metadata: the
            ' same three descriptions, widths 15, 15, 12 and the same type codes. A lookup by
            ' ExtDescrizioneOrg would match five columns, so code must address these columns by
            ' name or field.
            Me.dcX823_Q49IAccdovuto = New System.Data.DataColumn("X823_Q49IAccdovuto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_Q49IAccdovuto.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_Q49IAccdovuto.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            Me.dcX823_Q49IAccdovuto.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_Q49IAccdovuto.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_Q49IAccdovuto.ExtendedProperties.Add("ExtDescrizioneOrg", "I acconto dovuto")
            Me.Columns.Add(Me.dcX823_Q49IAccdovuto)

            ' Second column of the Q49 trio, at ordinal 24, width 15.
            Me.dcX823_Q49IIAccdovuto = New System.Data.DataColumn("X823_Q49IIAccdovuto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_Q49IIAccdovuto.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_Q49IIAccdovuto.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            Me.dcX823_Q49IIAccdovuto.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_Q49IIAccdovuto.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_Q49IIAccdovuto.ExtendedProperties.Add("ExtDescrizioneOrg", "II acconto dovuto")
            Me.Columns.Add(Me.dcX823_Q49IIAccdovuto)

            ' It closes the Q49 trio at ordinal 25, with the narrower width of 12 used for F24
            ' credit columns.
            Me.dcX823_Q49EccF24 = New System.Data.DataColumn("X823_Q49EccF24", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_Q49EccF24.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_Q49EccF24.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX823_Q49EccF24.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_Q49EccF24.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_Q49EccF24.ExtendedProperties.Add("ExtDescrizioneOrg", "Credito utilizzato nel mod. F24")
            Me.Columns.Add(Me.dcX823_Q49EccF24)

            ' The Q62 trio begins at ordinal 26. Its metadata is the same as Q49's, column for
            ' column.
            Me.dcX823_Q62IAccDov = New System.Data.DataColumn("X823_Q62IAccDov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_Q62IAccDov.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_Q62IAccDov.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            Me.dcX823_Q62IAccDov.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_Q62IAccDov.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_Q62IAccDov.ExtendedProperties.Add("ExtDescrizioneOrg", "I acconto dovuto")
            Me.Columns.Add(Me.dcX823_Q62IAccDov)

            ' Second column of the Q62 trio, width 15.
            Me.dcX823_Q62IIAccDov = New System.Data.DataColumn("X823_Q62IIAccDov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_Q62IIAccDov.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_Q62IIAccDov.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            Me.dcX823_Q62IIAccDov.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_Q62IIAccDov.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_Q62IIAccDov.ExtendedProperties.Add("ExtDescrizioneOrg", "II acconto dovuto")
            Me.Columns.Add(Me.dcX823_Q62IIAccDov)

            ' It ends the Q62 trio at ordinal 28, width 12.
            Me.dcX823_Q62EccF24 = New System.Data.DataColumn("X823_Q62EccF24", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_Q62EccF24.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_Q62EccF24.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX823_Q62EccF24.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_Q62EccF24.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_Q62EccF24.ExtendedProperties.Add("ExtDescrizioneOrg", "Credito utilizzato nel mod. F24")
            Me.Columns.Add(Me.dcX823_Q62EccF24)

            ' The Q43 trio starts at ordinal 29. Its third member is named differently from the
            ' other sections but carries the same metadata.
            Me.dcX823_Q43IAccDov = New System.Data.DataColumn("X823_Q43IAccDov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_Q43IAccDov.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_Q43IAccDov.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            Me.dcX823_Q43IAccDov.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_Q43IAccDov.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_Q43IAccDov.ExtendedProperties.Add("ExtDescrizioneOrg", "I acconto dovuto")
            Me.Columns.Add(Me.dcX823_Q43IAccDov)

            ' Second column of the Q43 trio, width 15, like every other second due advance.
            Me.dcX823_Q43IIAccDov = New System.Data.DataColumn("X823_Q43IIAccDov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_Q43IIAccDov.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_Q43IIAccDov.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            Me.dcX823_Q43IIAccDov.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_Q43IIAccDov.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_Q43IIAccDov.ExtendedProperties.Add("ExtDescrizioneOrg", "II acconto dovuto")
            Me.Columns.Add(Me.dcX823_Q43IIAccDov)

            ' This column is named differently from the EccF24 columns of the other sections, but
            ' bridator description and width are the same. It is the third column of the Q43 trio.
            Me.dcX823_Q43c19 = New System.Data.DataColumn("X823_Q43c19", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_Q43c19.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_Q43c19.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX823_Q43c19.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_Q43c19.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_Q43c19.ExtendedProperties.Add("ExtDescrizioneOrg", "Credito utilizzato nel mod. F24")
            Me.Columns.Add(Me.dcX823_Q43c19)

            ' The Q48 trio starts at ordinal 32 with the same three-column layout.
            Me.dcX823_Q48IAccdovuto = New System.Data.DataColumn("X823_Q48IAccdovuto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_Q48IAccdovuto.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_Q48IAccdovuto.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            Me.dcX823_Q48IAccdovuto.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_Q48IAccdovuto.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_Q48IAccdovuto.ExtendedProperties.Add("ExtDescrizioneOrg", "I acconto dovuto")
            Me.Columns.Add(Me.dcX823_Q48IAccdovuto)

            ' Second column of the Q48 trio, width 15.
            Me.dcX823_Q48IIAccdovuto = New System.Data.DataColumn("X823_Q48IIAccdovuto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_Q48IIAccdovuto.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_Q48IIAccdovuto.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            Me.dcX823_Q48IIAccdovuto.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_Q48IIAccdovuto.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_Q48IIAccdovuto.ExtendedProperties.Add("ExtDescrizioneOrg", "II acconto dovuto")
            Me.Columns.Add(Me.dcX823_Q48IIAccdovuto)

            ' It closes the Q48 trio at ordinal 34, width 12.
            Me.dcX823_Q48EccF24 = New System.Data.DataColumn("X823_Q48EccF24", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_Q48EccF24.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_Q48EccF24.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX823_Q48EccF24.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_Q48EccF24.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_Q48EccF24.ExtendedProperties.Add("ExtDescrizioneOrg", "Credito utilizzato nel mod. F24")
            Me.Columns.Add(Me.dcX823_Q48EccF24)

            ' The RM trio starts at ordinal 35. Unlike the Q sections, its names put an underscore
            ' after the section code.
            Me.dcX823_RM_IAccdovuto = New System.Data.DataColumn("X823_RM_IAccdovuto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_RM_IAccdovuto.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_RM_IAccdovuto.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            Me.dcX823_RM_IAccdovuto.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_RM_IAccdovuto.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_RM_IAccdovuto.ExtendedProperties.Add("ExtDescrizioneOrg", "I acconto dovuto")
            Me.Columns.Add(Me.dcX823_RM_IAccdovuto)

            ' Second column of the RM trio, width 15.
            Me.dcX823_RM_IIAccdovuto = New System.Data.DataColumn("X823_RM_IIAccdovuto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_RM_IIAccdovuto.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_RM_IIAccdovuto.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            Me.dcX823_RM_IIAccdovuto.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_RM_IIAccdovuto.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_RM_IIAccdovuto.ExtendedProperties.Add("ExtDescrizioneOrg", "II acconto dovuto")
            Me.Columns.Add(Me.dcX823_RM_IIAccdovuto)

            ' It ends the RM trio at ordinal 37, width 12.
            Me.dcX823_RM_EccF24 = New System.Data.DataColumn("X823_RM_EccF24", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_RM_EccF24.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_RM_EccF24.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX823_RM_EccF24.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_RM_EccF24.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_RM_EccF24.ExtendedProperties.Add("ExtDescrizioneOrg", "Credito utilizzato nel mod. F24")
            Me.Columns.Add(Me.dcX823_RM_EccF24)

            ' This single credit column is added last, at ordinal 38, width 12. A new column
            ' appended after it leaves every existing ordinal unchanged, whereas inserting one
            ' earlier shifts this one and every column between.
            Me.dcX823_T103c1 = New System.Data.DataColumn("X823_T103c1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX823_T103c1.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX823_T103c1.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX823_T103c1.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX823_T103c1.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX823_T103c1.ExtendedProperties.Add("ExtDescrizioneOrg", "Credito imposta sostitutiva quadro RT")
            Me.Columns.Add(Me.dcX823_T103c1)

        End Sub

    End Class

End Class
