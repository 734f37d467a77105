Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _BIL_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' InitClass builds the whole column set of the table in one pass and must run exactly once
        ''' per instance. A second call would add column names that already exist and fail with a
        ''' DuplicateNameException. Columns get ordinals in the order they are added: FLAG is 0,
        ''' DatVar 1, OraVar 2, FlagEdit 3, ChiavePadre 4, PronSta 5, TipoBil 6. ItemArray and
        ''' LoadDataRow with an object array follow that order. Inserting, removing or moving any
        ''' column, FillerNN columns included, shifts the ordinal of every column after it.
        ''' DataAdapter mappings and XML match columns by name, so renaming a column breaks those
        ''' instead. Every column except Sys_Identity, Sys_NumDic and the two key columns accepts
        ''' DBNull and has no default value. A new row therefore starts with DBNull in all of them,
        ''' and code reading the row must allow for it.
        ''' </summary>
        Private Sub InitClass()
            ' Each column here is created with no expression, so it stores bridator own value and
            ' nothing is computed from other columns. MappingType.Element makes WriteXml write the
            ' value as a child element of the row, and a DBNull value is written as no element at
            ' all. MaxLength 1 admits one character or an empty string. A longer string raises an
            ' ArgumentException at assignment.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' An empty string and DBNull are two different stored states in FLAG and in the other
            ' one-character text columns. DataRow.IsNull is true only for DBNull, so code that
            ' means "no value" has to test for both. Setting MaxLength before the Add means the
            ' column never holds a longer value inside this table.
            Me.dcFLAG.MaxLength = 1
            ' Adding the column ties this DataColumn object to this table. The same instance
            ' cannot join a second DataTable, because the add raises an ArgumentException. Each
            ' table instance therefore needs its own column objects, and this method creates every
            ' one with New.
            Me.Columns.Add(Me.dcFLAG)
            ' DatVar allows 6 characters and OraVar 4. The Var_Data/Var_Ora columns and
            ' DatVarArch/OraVarArch allow 8 and 6. A value copied from one of those wider columns
            ' into DatVar or OraVar can fail the MaxLength check.
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' A seven-character value for DatVar is refused when assigned; it is not shortened to
            ' six. DatVar and OraVar are narrower than every Var_ column, so text copied from this
            ' pair into any Var_ column always fits. Only the opposite direction can fail.
            Me.dcDatVar.MaxLength = 6
            ' The dcDatVar field keeps a direct reference to the column, so code in this class can
            ' reach it without a name lookup. A lookup by a misspelled name would return Nothing
            ' rather than raise an error.
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' OraVar takes at most four characters, so "12345" raises an ArgumentException. A full
            ' six-character value from any Var_Ora column is two characters too long and must be
            ' cut before it can be stored here.
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The column converts any non-string value to text before it checks the length. The
            ' number 5 is stored as "5" and fits, but 12 becomes "12", which has two characters
            ' and is refused. The same holds for every String column with MaxLength 1 in this
            ' method.
            Me.dcFlagEdit.MaxLength = 1
            ' Four text columns come before the first key column, so an object array passed to
            ' LoadDataRow must reach its fifth slot to fill ChiavePadre. A shorter array leaves
            ' the remaining columns at their default, which here is DBNull. The primary key then
            ' refuses such a row when it is loaded.
            Me.Columns.Add(Me.dcFlagEdit)
            ' ChiavePadre is the first half of the primary key declared at the end and becomes
            ' non-nullable through it. At most 4 characters fit. A 5-character value raises an
            ' ArgumentException when assigned; it is not truncated.
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ChiavePadre is text, so Rows.Find and Merge match keys as strings. "0012" and "12"
            ' are different keys even though they read as the same number, and a trailing space
            ' also makes a key distinct.
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is only a marker stored on the column. ADO.NET enforces
            ' nothing from it, and key behaviour comes from the constraint added at the end.
            ' Adding the same key to ExtendedProperties twice raises an exception, which is one
            ' more reason this method runs once per instance.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ChiavePadre is added before the key exists. Between this Add and the constraint at
            ' the end of the method, the column still allows DBNull. It becomes non-nullable only
            ' when the UniqueConstraint with the primary-key flag is added.
            Me.Columns.Add(Me.dcChiavePadre)
            Me.dcPronSta = New System.Data.DataColumn("PronSta", GetType(String), Nothing, System.Data.MappingType.Element)
            ' PronSta has no default, so a row made by NewRow holds DBNull here until it is
            ' written. A CStr or DirectCast of that DBNull to String raises an
            ' InvalidCastException instead of giving Nothing, so readers should test IsNull first.
            Me.dcPronSta.MaxLength = 1
            Me.Columns.Add(Me.dcPronSta)
            ' TipoBil stores a 16-bit integer, so only whole numbers from -32768 to 32767 fit.
            ' Assigning 40000 or a letter raises an exception. The same rule holds for every
            ' column created with GetType(Short) in this method.
            Me.dcTipoBil = New System.Data.DataColumn("TipoBil", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' A whole number supplied as text, such as "3", is converted to Short when assigned.
            ' Text that is not a whole number, such as "3.5" or "A", fails that conversion and
            ' raises an exception, and the row keeps its previous value.
            Me.Columns.Add(Me.dcTipoBil)
            Me.dcSimulazione = New System.Data.DataColumn("Simulazione", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Simulazione sits between two Short columns. A positional array therefore changes
            ' type at each step here: Short at TipoBil, String at the next slot, then Short again
            ' at Confronto. A value in the wrong slot fails conversion.
            Me.dcSimulazione.MaxLength = 1
            Me.Columns.Add(Me.dcSimulazione)
            ' DBNull in Confronto is not the same as 0. A row that was never written reads as
            ' DBNull, and arithmetic on the raw value without a null check fails. A caller that
            ' wants zero has to supply it.
            Me.dcConfronto = New System.Data.DataColumn("Confronto", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcConfronto)
            ' The four period bounds are held as text of up to 8 characters, not as DateTime.
            ' Sorting and Select comparisons on them are therefore string comparisons. Nothing in
            ' this table checks that a start is not after bridator end or that a value is a valid date.
            Me.dcPeriodoCorrenteIni = New System.Data.DataColumn("PeriodoCorrenteIni", GetType(String), Nothing, System.Data.MappingType.Element)
            ' An eight-character value fits exactly and a nine-character one is refused. Text
            ' comparison works character by character from the left, so "9" sorts after
            ' "10000000". Values of different lengths or layouts can order unexpectedly.
            Me.dcPeriodoCorrenteIni.MaxLength = 8
            Me.Columns.Add(Me.dcPeriodoCorrenteIni)
            Me.dcPeriodoCorrenteFin = New System.Data.DataColumn("PeriodoCorrenteFin", GetType(String), Nothing, System.Data.MappingType.Element)
            ' PeriodoCorrenteFin is added right after PeriodoCorrenteIni, so their ordinals differ
            ' by one. The pairing exists only through names and that adjacency. No rule in this
            ' table ties the two values together.
            Me.dcPeriodoCorrenteFin.MaxLength = 8
            Me.Columns.Add(Me.dcPeriodoCorrenteFin)
            Me.dcPeriodoPrecIni1 = New System.Data.DataColumn("PeriodoPrecIni1", GetType(String), Nothing, System.Data.MappingType.Element)
            ' PeriodoPrecIni and PeriodoPrecFin exist only with the suffix 1. Names built with 2
            ' or higher, such as PeriodoPrecIni2, are not in this table. A loop that builds them
            ' gets Nothing from Columns(name) for each one.
            Me.dcPeriodoPrecIni1.MaxLength = 8
            Me.Columns.Add(Me.dcPeriodoPrecIni1)
            Me.dcPeriodoPrecFin1 = New System.Data.DataColumn("PeriodoPrecFin1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPeriodoPrecFin1.MaxLength = 8
            Me.Columns.Add(Me.dcPeriodoPrecFin1)
            Me.dcConsorzi = New System.Data.DataColumn("Consorzi", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Consorzi shares its stem with CreazioneConsorzi, MailConsorzi and DocConsorzi
            ' further down. These are separate columns with no link between them, so writing one
            ' leaves the others unchanged.
            Me.dcConsorzi.MaxLength = 1
            Me.Columns.Add(Me.dcConsorzi)
            Me.dcScaricaDettaglio = New System.Data.DataColumn("ScaricaDettaglio", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' ScaricaDettaglio has no MaxLength line because ADO.NET applies MaxLength only to
            ' string columns and rejects it on other types. The range of every Short column here
            ' is therefore bounded only by its 16-bit type.
            Me.Columns.Add(Me.dcScaricaDettaglio)
            ' Filler columns still occupy ordinals. Their types and widths differ (40, 8, 6, 12 or
            ' 1 characters, and some are Short), so they are not interchangeable spare slots.
            Me.dcFiller01 = New System.Data.DataColumn("Filler01", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Filler01 to Filler04 are the widest text columns in the table, at 40 characters
            ' each. A 41-character value raises an ArgumentException. The four take consecutive
            ' ordinals right after ScaricaDettaglio.
            Me.dcFiller01.MaxLength = 40
            Me.Columns.Add(Me.dcFiller01)
            Me.dcFiller02 = New System.Data.DataColumn("Filler02", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Filler02 repeats the type and width of Filler01. A value can be copied between any
            ' two of the four 40-character fillers without failing MaxLength.
            Me.dcFiller02.MaxLength = 40
            Me.Columns.Add(Me.dcFiller02)
            Me.dcFiller03 = New System.Data.DataColumn("Filler03", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller03.MaxLength = 40
            Me.Columns.Add(Me.dcFiller03)
            Me.dcFiller04 = New System.Data.DataColumn("Filler04", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller04.MaxLength = 40
            Me.Columns.Add(Me.dcFiller04)
            ' Var_DataContab and Var_OraContab use the same 8 and 6 widths as the other Var_
            ' pairs, but this pair has no operator column alongside it.
            Me.dcVar_DataContab = New System.Data.DataColumn("Var_DataContab", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Var_DataContab allows eight characters and Var_OraContab six, the same widths as
            ' Var_Data and Var_Ora. A value copied from this pair into those columns therefore
            ' never fails the length check.
            Me.dcVar_DataContab.MaxLength = 8
            Me.Columns.Add(Me.dcVar_DataContab)
            Me.dcVar_OraContab = New System.Data.DataColumn("Var_OraContab", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraContab.MaxLength = 6
            Me.Columns.Add(Me.dcVar_OraContab)
            ' The Var_Data, Var_Ora and Var_SiglaOp widths of 8, 6 and 10 recur in the CCIAA, Con,
            ' CCIAACon, All, All_C and BilMan groups and in the Arch columns. A value can move
            ' between them without tripping MaxLength only while those widths stay equal, so
            ' change them together.
            Me.dcVar_Data = New System.Data.DataColumn("Var_Data", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Var_Data opens a trio whose members take consecutive ordinals, and the CCIAA trio
            ' follows at once. So Var_Data's ordinal plus three is Var_DataCCIAA, and plus five is
            ' Var_SiglaOpCCIAA.
            Me.dcVar_Data.MaxLength = 8
            Me.Columns.Add(Me.dcVar_Data)
            Me.dcVar_Ora = New System.Data.DataColumn("Var_Ora", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_Ora.MaxLength = 6
            Me.Columns.Add(Me.dcVar_Ora)
            Me.dcVar_SiglaOp = New System.Data.DataColumn("Var_SiglaOp", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Var_SiglaOp allows ten characters, and an eleven-character value is refused rather
            ' than truncated. Every column in this table with a width of ten has SiglaOp in its
            ' name, so ten is a width shared only among them.
            Me.dcVar_SiglaOp.MaxLength = 10
            Me.Columns.Add(Me.dcVar_SiglaOp)
            Me.dcVar_DataCCIAA = New System.Data.DataColumn("Var_DataCCIAA", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataCCIAA.MaxLength = 8
            Me.Columns.Add(Me.dcVar_DataCCIAA)
            Me.dcVar_OraCCIAA = New System.Data.DataColumn("Var_OraCCIAA", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraCCIAA.MaxLength = 6
            Me.Columns.Add(Me.dcVar_OraCCIAA)
            Me.dcVar_SiglaOpCCIAA = New System.Data.DataColumn("Var_SiglaOpCCIAA", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_SiglaOpCCIAA.MaxLength = 10
            Me.Columns.Add(Me.dcVar_SiglaOpCCIAA)
            ' NumPratica at 6 characters and ArcPratica at 3 are repeated with the same widths by
            ' NumPraticaCon and ArcPraticaCon. A value copied between the twins cannot fail
            ' MaxLength.
            Me.dcNumPratica = New System.Data.DataColumn("NumPratica", GetType(String), Nothing, System.Data.MappingType.Element)
            ' NumPratica and CodicePratica are different columns with widths of 6 and 8. A seven-
            ' or eight-character value fits CodicePratica but is refused by NumPratica, so a copy
            ' between them is safe only from NumPratica to CodicePratica.
            Me.dcNumPratica.MaxLength = 6
            Me.Columns.Add(Me.dcNumPratica)
            Me.dcArcPratica = New System.Data.DataColumn("ArcPratica", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Only four text columns have a width of three: ArcPratica, ArcPraticaCon,
            ' CodiceValutaStp and CodiceValutaStpCon. A four-character value is refused by each of
            ' them.
            Me.dcArcPratica.MaxLength = 3
            Me.Columns.Add(Me.dcArcPratica)
            ' The Con twins of these three flags are added in a different order: CompilaS3Con,
            ' ConfermaSociCon, CompilaModSCon. Code that pairs them must match by name, not by
            ' position.
            Me.dcCompilaS3 = New System.Data.DataColumn("CompilaS3", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CompilaS3 takes the ordinal right after ArcPratica, and CompilaS3Con likewise comes
            ' right after ArcPraticaCon. Both groups therefore open with the two Pratica columns
            ' followed by CompilaS3, even though the later flags in each group differ in order.
            Me.dcCompilaS3.MaxLength = 1
            Me.Columns.Add(Me.dcCompilaS3)
            Me.dcCompilaModS = New System.Data.DataColumn("CompilaModS", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompilaModS.MaxLength = 1
            Me.Columns.Add(Me.dcCompilaModS)
            Me.dcConfermaSoci = New System.Data.DataColumn("ConfermaSoci", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcConfermaSoci.MaxLength = 1
            Me.Columns.Add(Me.dcConfermaSoci)
            Me.dcFiller18 = New System.Data.DataColumn("Filler18", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Filler18 is one character wide. Filler14 and Filler15 are never created in this
            ' method, so the filler numbers have gaps, and a loop from Filler01 to Filler19 meets
            ' names that Columns(name) returns as Nothing.
            Me.dcFiller18.MaxLength = 1
            Me.Columns.Add(Me.dcFiller18)
            Me.dcBarrTracont = New System.Data.DataColumn("BarrTracont", GetType(String), Nothing, System.Data.MappingType.Element)
            ' BarrTracont, TrasTracont, TrasTracont_Ric, TraCont and TrasTracontSitCont are five
            ' separate columns spread across the table. A lookup through Columns ignores case when
            ' only one column matches, so "tracont" still finds TraCont. Each column is still
            ' reached only by its own spelling.
            Me.dcBarrTracont.MaxLength = 1
            Me.Columns.Add(Me.dcBarrTracont)
            ' This single-character flag series has Con twins for only some sections, and
            ' NotaInteWGenCon has no twin without the suffix. Code that walks both series needs
            ' bridator own list of names instead of assuming a one-to-one match.
            Me.dcLavDocWordFinito = New System.Data.DataColumn("LavDocWordFinito", GetType(String), Nothing, System.Data.MappingType.Element)
            ' LavDocWordFinito has a twin, LavDocWordFinitoCon, formed by appending Con. It is one
            ' of the cases where that suffix rule does produce an existing name.
            Me.dcLavDocWordFinito.MaxLength = 1
            Me.Columns.Add(Me.dcLavDocWordFinito)
            Me.dcBilancioWGen = New System.Data.DataColumn("BilancioWGen", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Of the WGen flags in this run, BilancioWGen, RelaGestWGen, RelaCollWGen,
            ' RelaReviWGen and VerbApprWGen have twins ending in WGenCon. SituPatrWGen,
            ' Verb180gWGen, VerbNomiWGen, VerbAsseWGen and VerbRiunWGen have none.
            Me.dcBilancioWGen.MaxLength = 1
            Me.Columns.Add(Me.dcBilancioWGen)
            Me.dcSituPatrWGen = New System.Data.DataColumn("SituPatrWGen", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSituPatrWGen.MaxLength = 1
            Me.Columns.Add(Me.dcSituPatrWGen)
            Me.dcRelaGestWGen = New System.Data.DataColumn("RelaGestWGen", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRelaGestWGen.MaxLength = 1
            Me.Columns.Add(Me.dcRelaGestWGen)
            Me.dcRelaCollWGen = New System.Data.DataColumn("RelaCollWGen", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRelaCollWGen.MaxLength = 1
            Me.Columns.Add(Me.dcRelaCollWGen)
            Me.dcRelaReviWGen = New System.Data.DataColumn("RelaReviWGen", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRelaReviWGen.MaxLength = 1
            Me.Columns.Add(Me.dcRelaReviWGen)
            Me.dcVerbApprWGen = New System.Data.DataColumn("VerbApprWGen", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVerbApprWGen.MaxLength = 1
            Me.Columns.Add(Me.dcVerbApprWGen)
            Me.dcVerb180gWGen = New System.Data.DataColumn("Verb180gWGen", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Verb180gWGen has digits in the middle of its name. Code that splits column names at
            ' digits or parses a number out of them would treat it differently from its
            ' neighbours, so matching should use the whole name.
            Me.dcVerb180gWGen.MaxLength = 1
            Me.Columns.Add(Me.dcVerb180gWGen)
            Me.dcVerbNomiWGen = New System.Data.DataColumn("VerbNomiWGen", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVerbNomiWGen.MaxLength = 1
            Me.Columns.Add(Me.dcVerbNomiWGen)
            Me.dcVerbAsseWGen = New System.Data.DataColumn("VerbAsseWGen", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVerbAsseWGen.MaxLength = 1
            Me.Columns.Add(Me.dcVerbAsseWGen)
            Me.dcVerbRiunWGen = New System.Data.DataColumn("VerbRiunWGen", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The ten WGen flags from BilancioWGen to VerbRiunWGen take ten consecutive ordinals.
            ' BilValutaWGen and VerbSindWGen also end in WGen but are added far below, so a range
            ' counted from BilancioWGen never reaches them.
            Me.dcVerbRiunWGen.MaxLength = 1
            Me.Columns.Add(Me.dcVerbRiunWGen)
            ' The Con versions of these columns use shortened names such as CreazioneRelaGeCon and
            ' CreazioneVerbalCon. Appending "Con" to a name here, for example
            ' CreazioneRelaGestCon, gives a name this table does not contain. Columns(name)
            ' returns Nothing for an absent name, while row(name) raises an ArgumentException.
            Me.dcCreazioneBil = New System.Data.DataColumn("CreazioneBil", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CreazioneBil has no Con twin. The Creazione Con series starts instead with
            ' CreazioneNotaAlCon, and its plain form CreazioneNotaAl does not exist either.
            Me.dcCreazioneBil.MaxLength = 1
            Me.Columns.Add(Me.dcCreazioneBil)
            Me.dcCreazioneConsorzi = New System.Data.DataColumn("CreazioneConsorzi", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCreazioneConsorzi.MaxLength = 1
            Me.Columns.Add(Me.dcCreazioneConsorzi)
            Me.dcCreazioneRelaGest = New System.Data.DataColumn("CreazioneRelaGest", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CreazioneRelaGest, CreazioneRelaColl and CreazioneRelaRevi have Con columns ending
            ' in RelaGeCon, RelaCoCon and RelaReCon, each stem two letters shorter. Any mapping
            ' between the two sets has to be an explicit list of name pairs.
            Me.dcCreazioneRelaGest.MaxLength = 1
            Me.Columns.Add(Me.dcCreazioneRelaGest)
            Me.dcCreazioneRelaColl = New System.Data.DataColumn("CreazioneRelaColl", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCreazioneRelaColl.MaxLength = 1
            Me.Columns.Add(Me.dcCreazioneRelaColl)
            Me.dcCreazioneRelaRevi = New System.Data.DataColumn("CreazioneRelaRevi", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCreazioneRelaRevi.MaxLength = 1
            Me.Columns.Add(Me.dcCreazioneRelaRevi)
            Me.dcCreazioneVerbale = New System.Data.DataColumn("CreazioneVerbale", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CreazioneVerbale and CreazioneVerbalCon differ by more than the ending, because the
            ' e before Con is dropped. CreazioneVerbAppr, CreazioneVerbDese and CreazioneNotaDepo
            ' have no Con counterpart under any spelling.
            Me.dcCreazioneVerbale.MaxLength = 1
            Me.Columns.Add(Me.dcCreazioneVerbale)
            Me.dcCreazioneVerbAppr = New System.Data.DataColumn("CreazioneVerbAppr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCreazioneVerbAppr.MaxLength = 1
            Me.Columns.Add(Me.dcCreazioneVerbAppr)
            Me.dcCreazioneVerbDese = New System.Data.DataColumn("CreazioneVerbDese", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCreazioneVerbDese.MaxLength = 1
            Me.Columns.Add(Me.dcCreazioneVerbDese)
            Me.dcCreazioneNotaDepo = New System.Data.DataColumn("CreazioneNotaDepo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCreazioneNotaDepo.MaxLength = 1
            Me.Columns.Add(Me.dcCreazioneNotaDepo)
            Me.dcCreazioneNotaInte = New System.Data.DataColumn("CreazioneNotaInte", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCreazioneNotaInte.MaxLength = 1
            Me.Columns.Add(Me.dcCreazioneNotaInte)
            Me.dcCreazioneXbrl = New System.Data.DataColumn("CreazioneXbrl", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CreazioneXbrl is the only Creazione column in this run whose Con twin is formed by
            ' simply appending Con. CreazioneXbrlCon exists further down.
            Me.dcCreazioneXbrl.MaxLength = 1
            Me.Columns.Add(Me.dcCreazioneXbrl)
            ' Several Mail flags, such as MailVerbCdA, MailVerbNomi, MailVerbDese and
            ' MailNotaDepo, have no Con twin. A name built by appending "Con" to them is not in
            ' this table.
            Me.dcMailBilancio = New System.Data.DataColumn("MailBilancio", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The Mail flags with a twin formed by appending Con are MailBilancio, MailRelaGest,
            ' MailRelaColl, MailRevisore, MailVerbale, MailIstanzaXBRL and MailBilValuta.
            ' MailNotaInteCon and MailAllegatiCon exist without any plain partner.
            Me.dcMailBilancio.MaxLength = 1
            Me.Columns.Add(Me.dcMailBilancio)
            Me.dcMailConsorzi = New System.Data.DataColumn("MailConsorzi", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailConsorzi.MaxLength = 1
            Me.Columns.Add(Me.dcMailConsorzi)
            Me.dcMailRelaGest = New System.Data.DataColumn("MailRelaGest", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailRelaGest.MaxLength = 1
            Me.Columns.Add(Me.dcMailRelaGest)
            Me.dcMailRelaColl = New System.Data.DataColumn("MailRelaColl", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailRelaColl.MaxLength = 1
            Me.Columns.Add(Me.dcMailRelaColl)
            Me.dcMailRevisore = New System.Data.DataColumn("MailRevisore", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailRevisore.MaxLength = 1
            Me.Columns.Add(Me.dcMailRevisore)
            Me.dcMailVerbale = New System.Data.DataColumn("MailVerbale", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailVerbale.MaxLength = 1
            Me.Columns.Add(Me.dcMailVerbale)
            Me.dcMailVerbAppr = New System.Data.DataColumn("MailVerbAppr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailVerbAppr.MaxLength = 1
            Me.Columns.Add(Me.dcMailVerbAppr)
            Me.dcMailVerbCdA = New System.Data.DataColumn("MailVerbCdA", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailVerbCdA.MaxLength = 1
            Me.Columns.Add(Me.dcMailVerbCdA)
            Me.dcMailVerbNomi = New System.Data.DataColumn("MailVerbNomi", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailVerbNomi.MaxLength = 1
            Me.Columns.Add(Me.dcMailVerbNomi)
            Me.dcMailVerbDese = New System.Data.DataColumn("MailVerbDese", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailVerbDese.MaxLength = 1
            Me.Columns.Add(Me.dcMailVerbDese)
            Me.dcMailNotaDepo = New System.Data.DataColumn("MailNotaDepo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailNotaDepo.MaxLength = 1
            Me.Columns.Add(Me.dcMailNotaDepo)
            Me.dcMailIstanzaXBRL = New System.Data.DataColumn("MailIstanzaXBRL", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The XBRL part of the name is spelled in different cases across the table:
            ' MailIstanzaXBRL, CreazioneXbrl, MailXbrlDoc. Columns(name) falls back to a
            ' case-insensitive match when exactly one column fits, but raises an exception if two
            ' names differ only in case.
            Me.dcMailIstanzaXBRL.MaxLength = 1
            Me.Columns.Add(Me.dcMailIstanzaXBRL)
            Me.dcMailInviataAnaBil = New System.Data.DataColumn("MailInviataAnaBil", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MailInviataAnaBil has no Con twin and no Doc twin. A Doc or Con name built from its
            ' stem finds nothing in this table.
            Me.dcMailInviataAnaBil.MaxLength = 1
            Me.Columns.Add(Me.dcMailInviataAnaBil)
            Me.dcTrasTracont = New System.Data.DataColumn("TrasTracont", GetType(String), Nothing, System.Data.MappingType.Element)
            ' TrasTracont_Ric keeps an underscore before Ric. Appending Ric without it gives
            ' TrasTracontRic, which is not in this table. TrasTracont and TrasTracont_Ric are
            ' independent one-character columns.
            Me.dcTrasTracont.MaxLength = 1
            Me.Columns.Add(Me.dcTrasTracont)
            Me.dcCoopMutuaPrev = New System.Data.DataColumn("CoopMutuaPrev", GetType(String), Nothing, System.Data.MappingType.Element)
            ' CoopMutuaPrev has a twin written with an underscore, CoopMutuaPrev_Cons, not
            ' CoopMutuaPrevCon or CoopMutuaPrevCons. A builder for twin names has to know which
            ' suffix style each column uses.
            Me.dcCoopMutuaPrev.MaxLength = 1
            Me.Columns.Add(Me.dcCoopMutuaPrev)
            ' Filler19 is a Short sitting among one-character text flags. Writing a character into
            ' it fails conversion.
            Me.dcFiller19 = New System.Data.DataColumn("Filler19", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller19)
            ' Flag-like columns here use two storage types: CalcBilRicla and CalcRendiconto are
            ' Short, while RiclaFinanziario and Ricalcolo are one-character strings. A character
            ' cannot be stored in the Short ones, and a number is stored as text in the String
            ' ones.
            Me.dcCalcBilRicla = New System.Data.DataColumn("CalcBilRicla", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcBilRicla)
            Me.dcRiclaFinanziario = New System.Data.DataColumn("RiclaFinanziario", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRiclaFinanziario.MaxLength = 1
            Me.Columns.Add(Me.dcRiclaFinanziario)
            Me.dcCalcRendiconto = New System.Data.DataColumn("CalcRendiconto", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcRendiconto)
            Me.dcRicalcolo = New System.Data.DataColumn("Ricalcolo", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Ricalcolo is a one-character string. A numeric 1 assigned to it is stored as the
            ' text "1", and reading it back gives a String, not a number.
            Me.dcRicalcolo.MaxLength = 1
            Me.Columns.Add(Me.dcRicalcolo)
            Me.dcAggNotaInt = New System.Data.DataColumn("AggNotaInt", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The twin of AggNotaInt is named AggNotaIntCons, ending in Cons rather than Con. The
            ' Con rule used elsewhere would give AggNotaIntCon, which does not exist.
            Me.dcAggNotaInt.MaxLength = 1
            Me.Columns.Add(Me.dcAggNotaInt)
            ' UltPagBil is a Short, so the highest value it can hold is 32767.
            Me.dcUltPagBil = New System.Data.DataColumn("UltPagBil", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcUltPagBil)
            Me.dcTrasfSoci = New System.Data.DataColumn("TrasfSoci", GetType(String), Nothing, System.Data.MappingType.Element)
            ' TrasfSoci is a one-character flag with no twin in any suffix style. A new row holds
            ' DBNull here until it is written.
            Me.dcTrasfSoci.MaxLength = 1
            Me.Columns.Add(Me.dcTrasfSoci)
            Me.dcTrasTracont_Ric = New System.Data.DataColumn("TrasTracont_Ric", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTrasTracont_Ric.MaxLength = 1
            Me.Columns.Add(Me.dcTrasTracont_Ric)
            Me.dcNumPraticaCon = New System.Data.DataColumn("NumPraticaCon", GetType(String), Nothing, System.Data.MappingType.Element)
            ' NumPraticaCon starts a run of Con columns. Its width, and the width of each column
            ' after it through Var_SiglaOpCCIAACon, repeats the plain column of the same stem.
            Me.dcNumPraticaCon.MaxLength = 6
            Me.Columns.Add(Me.dcNumPraticaCon)
            Me.dcArcPraticaCon = New System.Data.DataColumn("ArcPraticaCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcArcPraticaCon.MaxLength = 3
            Me.Columns.Add(Me.dcArcPraticaCon)
            Me.dcCompilaS3Con = New System.Data.DataColumn("CompilaS3Con", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompilaS3Con.MaxLength = 1
            Me.Columns.Add(Me.dcCompilaS3Con)
            Me.dcConfermaSociCon = New System.Data.DataColumn("ConfermaSociCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcConfermaSociCon.MaxLength = 1
            Me.Columns.Add(Me.dcConfermaSociCon)
            Me.dcCompilaModSCon = New System.Data.DataColumn("CompilaModSCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompilaModSCon.MaxLength = 1
            Me.Columns.Add(Me.dcCompilaModSCon)
            Me.dcVar_DataCon = New System.Data.DataColumn("Var_DataCon", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The six columns from Var_DataCon to Var_SiglaOpCCIAACon mirror Var_Data to
            ' Var_SiglaOpCCIAA in order and width: 8, 6, 10, 8, 6, 10. Copying the six values in
            ' sequence from one set to the other never trips MaxLength.
            Me.dcVar_DataCon.MaxLength = 8
            Me.Columns.Add(Me.dcVar_DataCon)
            Me.dcVar_OraCon = New System.Data.DataColumn("Var_OraCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraCon.MaxLength = 6
            Me.Columns.Add(Me.dcVar_OraCon)
            Me.dcVar_SiglaOpCon = New System.Data.DataColumn("Var_SiglaOpCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_SiglaOpCon.MaxLength = 10
            Me.Columns.Add(Me.dcVar_SiglaOpCon)
            Me.dcVar_DataCCIAACon = New System.Data.DataColumn("Var_DataCCIAACon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataCCIAACon.MaxLength = 8
            Me.Columns.Add(Me.dcVar_DataCCIAACon)
            Me.dcVar_OraCCIAACon = New System.Data.DataColumn("Var_OraCCIAACon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraCCIAACon.MaxLength = 6
            Me.Columns.Add(Me.dcVar_OraCCIAACon)
            Me.dcVar_SiglaOpCCIAACon = New System.Data.DataColumn("Var_SiglaOpCCIAACon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_SiglaOpCCIAACon.MaxLength = 10
            Me.Columns.Add(Me.dcVar_SiglaOpCCIAACon)
            Me.dcLavDocWordFinitoCon = New System.Data.DataColumn("LavDocWordFinitoCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcLavDocWordFinitoCon.MaxLength = 1
            ' LavDocWordFinitoCon is added right after the Con Var_ block and starts a run of
            ' WGenCon flags. Its plain twin sits much earlier, so the pair is reached by name
            ' rather than by a fixed offset.
            Me.Columns.Add(Me.dcLavDocWordFinitoCon)
            Me.dcBilancioWGenCon = New System.Data.DataColumn("BilancioWGenCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilancioWGenCon.MaxLength = 1
            Me.Columns.Add(Me.dcBilancioWGenCon)
            Me.dcNotaInteWGenCon = New System.Data.DataColumn("NotaInteWGenCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNotaInteWGenCon.MaxLength = 1
            Me.Columns.Add(Me.dcNotaInteWGenCon)
            Me.dcRelaGestWGenCon = New System.Data.DataColumn("RelaGestWGenCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRelaGestWGenCon.MaxLength = 1
            Me.Columns.Add(Me.dcRelaGestWGenCon)
            Me.dcRelaCollWGenCon = New System.Data.DataColumn("RelaCollWGenCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRelaCollWGenCon.MaxLength = 1
            Me.Columns.Add(Me.dcRelaCollWGenCon)
            Me.dcRelaReviWGenCon = New System.Data.DataColumn("RelaReviWGenCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRelaReviWGenCon.MaxLength = 1
            Me.Columns.Add(Me.dcRelaReviWGenCon)
            Me.dcVerbApprWGenCon = New System.Data.DataColumn("VerbApprWGenCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVerbApprWGenCon.MaxLength = 1
            Me.Columns.Add(Me.dcVerbApprWGenCon)
            Me.dcCreazioneNotaAlCon = New System.Data.DataColumn("CreazioneNotaAlCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCreazioneNotaAlCon.MaxLength = 1
            ' CreazioneNotaAlCon starts a Creazione Con series of seven members, counting
            ' CreazioneAllegaCon added below. Only CreazioneXbrlCon among them is a plain
            ' Creazione name with Con appended.
            Me.Columns.Add(Me.dcCreazioneNotaAlCon)
            Me.dcCreazioneRelaGeCon = New System.Data.DataColumn("CreazioneRelaGeCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCreazioneRelaGeCon.MaxLength = 1
            Me.Columns.Add(Me.dcCreazioneRelaGeCon)
            Me.dcCreazioneRelaCoCon = New System.Data.DataColumn("CreazioneRelaCoCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCreazioneRelaCoCon.MaxLength = 1
            Me.Columns.Add(Me.dcCreazioneRelaCoCon)
            Me.dcCreazioneRelaReCon = New System.Data.DataColumn("CreazioneRelaReCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCreazioneRelaReCon.MaxLength = 1
            Me.Columns.Add(Me.dcCreazioneRelaReCon)
            Me.dcCreazioneVerbalCon = New System.Data.DataColumn("CreazioneVerbalCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCreazioneVerbalCon.MaxLength = 1
            Me.Columns.Add(Me.dcCreazioneVerbalCon)
            Me.dcCreazioneXbrlCon = New System.Data.DataColumn("CreazioneXbrlCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCreazioneXbrlCon.MaxLength = 1
            Me.Columns.Add(Me.dcCreazioneXbrlCon)
            Me.dcMailBilancioCon = New System.Data.DataColumn("MailBilancioCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailBilancioCon.MaxLength = 1
            Me.Columns.Add(Me.dcMailBilancioCon)
            Me.dcMailNotaInteCon = New System.Data.DataColumn("MailNotaInteCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailNotaInteCon.MaxLength = 1
            ' MailNotaInteCon has no plain twin, because MailNotaInte is not in this table.
            ' CreazioneNotaInte, in turn, has no Con version, so the Mail and Creazione series
            ' cover different stems.
            Me.Columns.Add(Me.dcMailNotaInteCon)
            Me.dcMailRelaGestCon = New System.Data.DataColumn("MailRelaGestCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailRelaGestCon.MaxLength = 1
            Me.Columns.Add(Me.dcMailRelaGestCon)
            Me.dcMailRelaCollCon = New System.Data.DataColumn("MailRelaCollCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailRelaCollCon.MaxLength = 1
            Me.Columns.Add(Me.dcMailRelaCollCon)
            Me.dcMailRevisoreCon = New System.Data.DataColumn("MailRevisoreCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailRevisoreCon.MaxLength = 1
            Me.Columns.Add(Me.dcMailRevisoreCon)
            Me.dcMailVerbaleCon = New System.Data.DataColumn("MailVerbaleCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailVerbaleCon.MaxLength = 1
            Me.Columns.Add(Me.dcMailVerbaleCon)
            Me.dcMailIstanzaXBRLCon = New System.Data.DataColumn("MailIstanzaXBRLCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailIstanzaXBRLCon.MaxLength = 1
            ' MailIstanzaXBRLCon ends the Mail Con run for now. MailAllegatiCon and
            ' MailBilValutaCon are added later, apart from it, so the Mail Con flags are not one
            ' contiguous range.
            Me.Columns.Add(Me.dcMailIstanzaXBRLCon)
            Me.dcCodicePratica = New System.Data.DataColumn("CodicePratica", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodicePratica.MaxLength = 8
            ' CodicePratica and CodicePraticaCon take eight characters each and sit at adjacent
            ' ordinals. NumPratica and NumPraticaCon, by contrast, are far apart.
            Me.Columns.Add(Me.dcCodicePratica)
            Me.dcCodicePraticaCon = New System.Data.DataColumn("CodicePraticaCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodicePraticaCon.MaxLength = 8
            Me.Columns.Add(Me.dcCodicePraticaCon)
            ' TipoNota_Cons is a Short. CoopMutuaPrev_Cons keeps the one-character width of
            ' CoopMutuaPrev, so a value copies across unchanged.
            Me.dcTipoNota_Cons = New System.Data.DataColumn("TipoNota_Cons", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTipoNota_Cons)
            Me.dcCoopMutuaPrev_Cons = New System.Data.DataColumn("CoopMutuaPrev_Cons", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCoopMutuaPrev_Cons.MaxLength = 1
            Me.Columns.Add(Me.dcCoopMutuaPrev_Cons)
            ' Filler05 and Filler06 are Short, not text, unlike the neighbouring fillers.
            Me.dcFiller05 = New System.Data.DataColumn("Filler05", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller05)
            Me.dcFiller06 = New System.Data.DataColumn("Filler06", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFiller06)
            Me.dcInseRendiFin_Cons = New System.Data.DataColumn("InseRendiFin_Cons", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' InseRendiFin_Cons and InseAnaReddi_Cons are Short columns whose names end in _Cons.
            ' They have no plain twins. Their type means a one-character code cannot be stored in
            ' them.
            Me.Columns.Add(Me.dcInseRendiFin_Cons)
            Me.dcInseAnaReddi_Cons = New System.Data.DataColumn("InseAnaReddi_Cons", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcInseAnaReddi_Cons)
            Me.dcAggNotaIntCons = New System.Data.DataColumn("AggNotaIntCons", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAggNotaIntCons.MaxLength = 1
            ' AggNotaIntCons is one character wide, like AggNotaInt, so a value copies between the
            ' two unchanged. It lies far from AggNotaInt in ordinal order.
            Me.Columns.Add(Me.dcAggNotaIntCons)
            Me.dcAllegatiWGenCon = New System.Data.DataColumn("AllegatiWGenCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAllegatiWGenCon.MaxLength = 1
            ' AllegatiWGenCon, CreazioneAllegaCon and MailAllegatiCon exist only in Con form. No
            ' AllegatiWGen, CreazioneAllega or MailAllegati column is defined.
            Me.Columns.Add(Me.dcAllegatiWGenCon)
            Me.dcCreazioneAllegaCon = New System.Data.DataColumn("CreazioneAllegaCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCreazioneAllegaCon.MaxLength = 1
            Me.Columns.Add(Me.dcCreazioneAllegaCon)
            Me.dcMailAllegatiCon = New System.Data.DataColumn("MailAllegatiCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailAllegatiCon.MaxLength = 1
            Me.Columns.Add(Me.dcMailAllegatiCon)
            Me.dcNewPerImpoXBRL = New System.Data.DataColumn("NewPerImpoXBRL", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNewPerImpoXBRL.MaxLength = 1
            ' NewPerImpoXBRL and NewPerImpoXBRL_Cons are adjacent. Their twin suffix is _Cons with
            ' an underscore, the style of TipoNota_Cons rather than that of AggNotaIntCons.
            Me.Columns.Add(Me.dcNewPerImpoXBRL)
            Me.dcNewPerImpoXBRL_Cons = New System.Data.DataColumn("NewPerImpoXBRL_Cons", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNewPerImpoXBRL_Cons.MaxLength = 1
            Me.Columns.Add(Me.dcNewPerImpoXBRL_Cons)
            Me.dcVar_DataImp = New System.Data.DataColumn("Var_DataImp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataImp.MaxLength = 8
            ' Var_DataImp and Var_OraImp form a pair without a SiglaOp column, like the Contab
            ' pair near the top. Both keep the 8 and 6 widths, so values copy to and from the
            ' other Var_ pairs unchanged.
            Me.Columns.Add(Me.dcVar_DataImp)
            Me.dcVar_OraImp = New System.Data.DataColumn("Var_OraImp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraImp.MaxLength = 6
            Me.Columns.Add(Me.dcVar_OraImp)
            Me.dcTraCont = New System.Data.DataColumn("TraCont", GetType(String), Nothing, System.Data.MappingType.Element)
            ' TraCont is a one-character flag placed just before the ChkLst_ trios. A lookup by
            ' name finds it even with different letter case, as long as no other column matches
            ' case-insensitively.
            Me.dcTraCont.MaxLength = 1
            Me.Columns.Add(Me.dcTraCont)
            ' Each subject gets three independent one-character columns: Yes, No and UnNec.
            ' Nothing in this table makes them mutually exclusive, so a row may hold values in all
            ' three, and any such rule must be kept by the code that writes them.
            Me.dcChkLst_TraContYes = New System.Data.DataColumn("ChkLst_TraContYes", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Each ChkLst_ column takes one character, so "Y" fits but "Yes" is refused. The
            ' TraCont trio and the TraImp trio take three consecutive ordinals each, TraCont
            ' first.
            Me.dcChkLst_TraContYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraContYes)
            Me.dcChkLst_TraContNo = New System.Data.DataColumn("ChkLst_TraContNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraContNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraContNo)
            Me.dcChkLst_TraContUnNec = New System.Data.DataColumn("ChkLst_TraContUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraContUnNec.MaxLength = 1
            ' ChkLst_TraContUnNec ends the TraCont trio, and the TraImp trio starts at the next
            ' ordinal. Code that reads both by position must use steps of three from
            ' ChkLst_TraContYes.
            Me.Columns.Add(Me.dcChkLst_TraContUnNec)
            Me.dcChkLst_TraImpYes = New System.Data.DataColumn("ChkLst_TraImpYes", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraImpYes.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraImpYes)
            Me.dcChkLst_TraImpNo = New System.Data.DataColumn("ChkLst_TraImpNo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraImpNo.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraImpNo)
            Me.dcChkLst_TraImpUnNec = New System.Data.DataColumn("ChkLst_TraImpUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChkLst_TraImpUnNec.MaxLength = 1
            Me.Columns.Add(Me.dcChkLst_TraImpUnNec)
            Me.dcBilValutaWGen = New System.Data.DataColumn("BilValutaWGen", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilValutaWGen.MaxLength = 1
            ' BilValutaWGen, MailBilValuta and their Con twins take four adjacent ordinals in the
            ' order plain WGen, plain Mail, Con WGen, Con Mail. DocBilValuta, near the end, has no
            ' Con form.
            Me.Columns.Add(Me.dcBilValutaWGen)
            Me.dcMailBilValuta = New System.Data.DataColumn("MailBilValuta", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailBilValuta.MaxLength = 1
            Me.Columns.Add(Me.dcMailBilValuta)
            Me.dcBilValutaWGenCon = New System.Data.DataColumn("BilValutaWGenCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilValutaWGenCon.MaxLength = 1
            Me.Columns.Add(Me.dcBilValutaWGenCon)
            Me.dcMailBilValutaCon = New System.Data.DataColumn("MailBilValutaCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailBilValutaCon.MaxLength = 1
            Me.Columns.Add(Me.dcMailBilValutaCon)
            ' LinguaStp is a Short and CodiceValutaStp holds at most 3 characters. The Con twins
            ' use the same types and width, so a 4-character code is refused in either.
            Me.dcLinguaStp = New System.Data.DataColumn("LinguaStp", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLinguaStp)
            Me.dcCodiceValutaStp = New System.Data.DataColumn("CodiceValutaStp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodiceValutaStp.MaxLength = 3
            ' CodiceValutaStp sits between LinguaStp and LinguaStpCon. Code walking these four
            ' columns by position meets Short, String, Short, String, so each slot needs the right
            ' type.
            Me.Columns.Add(Me.dcCodiceValutaStp)
            Me.dcLinguaStpCon = New System.Data.DataColumn("LinguaStpCon", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcLinguaStpCon)
            Me.dcCodiceValutaStpCon = New System.Data.DataColumn("CodiceValutaStpCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodiceValutaStpCon.MaxLength = 3
            Me.Columns.Add(Me.dcCodiceValutaStpCon)
            ' These three columns are 64-bit integers. They store no fractional part and accept
            ' whole values up to 9,223,372,036,854,775,807 in either sign.
            Me.dcRiservaConvCon = New System.Data.DataColumn("RiservaConvCon", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Of the three Long columns, only RiservaConvCon ends in Con. DifferenzaConv and
            ' UtilePerditaIMP have no Con or Cons versions.
            Me.Columns.Add(Me.dcRiservaConvCon)
            Me.dcDifferenzaConv = New System.Data.DataColumn("DifferenzaConv", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDifferenzaConv)
            Me.dcUtilePerditaIMP = New System.Data.DataColumn("UtilePerditaIMP", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' In these Long columns, DBNull is not 0. Aggregates such as Sum in DataTable.Compute
            ' skip rows holding DBNull rather than counting them as zero, so an unwritten row
            ' changes a count but not a total.
            Me.Columns.Add(Me.dcUtilePerditaIMP)
            Me.dcMancataQuadratura = New System.Data.DataColumn("MancataQuadratura", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MancataQuadratura is a one-character flag. With no default, a new row holds DBNull
            ' here until it is written.
            Me.dcMancataQuadratura.MaxLength = 1
            Me.Columns.Add(Me.dcMancataQuadratura)
            ' Filler07 through Filler10 are 1, 1, 8 and 6 characters wide. Reusing one for other
            ' content is bounded by that width.
            Me.dcFiller07 = New System.Data.DataColumn("Filler07", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller07.MaxLength = 1
            Me.Columns.Add(Me.dcFiller07)
            Me.dcFiller08 = New System.Data.DataColumn("Filler08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller08.MaxLength = 1
            Me.Columns.Add(Me.dcFiller08)
            Me.dcFiller09 = New System.Data.DataColumn("Filler09", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller09.MaxLength = 8
            Me.Columns.Add(Me.dcFiller09)
            Me.dcFiller10 = New System.Data.DataColumn("Filler10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller10.MaxLength = 6
            Me.Columns.Add(Me.dcFiller10)
            Me.dcSchemaNotaInte = New System.Data.DataColumn("SchemaNotaInte", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' SchemaNotaInte is numeric, so sorting and Select comparisons on it are numeric: 10
            ' comes after 9 here, which is not so for the text columns.
            Me.Columns.Add(Me.dcSchemaNotaInte)
            Me.dcCompBilOrd = New System.Data.DataColumn("CompBilOrd", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompBilOrd.MaxLength = 1
            ' CompBilOrd is one character wide and has no twin. A numeric value assigned to it is
            ' stored as text.
            Me.Columns.Add(Me.dcCompBilOrd)
            Me.dcXBRLSenzaImporti = New System.Data.DataColumn("XBRLSenzaImporti", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcXBRLSenzaImporti.MaxLength = 1
            ' XBRLSenzaImporti and XBRLConDichConf are adjacent flags. GenXBRLConConf and
            ' XBRLUtPerdZero are added elsewhere, so the four cannot be read as one contiguous
            ' range.
            Me.Columns.Add(Me.dcXBRLSenzaImporti)
            Me.dcXBRLConDichConf = New System.Data.DataColumn("XBRLConDichConf", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcXBRLConDichConf.MaxLength = 1
            Me.Columns.Add(Me.dcXBRLConDichConf)
            ' MetodoRendiconto is a Short. Bridator consolidated twin MetodoRendicontoCon, added much
            ' later, has the same type.
            Me.dcMetodoRendiconto = New System.Data.DataColumn("MetodoRendiconto", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMetodoRendiconto)
            ' TassoUtilizzata and TassoUtilizzataCon are Short, so they hold whole numbers only.
            Me.dcTassoUtilizzata = New System.Data.DataColumn("TassoUtilizzata", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTassoUtilizzata)
            Me.dcTassoUtilizzataCon = New System.Data.DataColumn("TassoUtilizzataCon", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTassoUtilizzataCon)
            Me.dcGenXBRLConConf = New System.Data.DataColumn("GenXBRLConConf", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcGenXBRLConConf.MaxLength = 1
            ' GenXBRLConConf sits between two Short columns. In a positional array it is a String
            ' slot at Short-column ordinal plus one, followed by another Short.
            Me.Columns.Add(Me.dcGenXBRLConConf)
            Me.dcEscludiBilancio = New System.Data.DataColumn("EscludiBilancio", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' EscludiBilancio and FormatoFile are Short, so a code such as "S" cannot be stored in
            ' them, while a digit string such as "1" is converted to 1.
            Me.Columns.Add(Me.dcEscludiBilancio)
            Me.dcFormatoFile = New System.Data.DataColumn("FormatoFile", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFormatoFile)
            Me.dcMailXbrlDoc = New System.Data.DataColumn("MailXbrlDoc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailXbrlDoc.MaxLength = 1
            ' MailXbrlDoc has no Con or Doc twin. It sits apart from the other Mail flags, after
            ' FormatoFile, so a range starting at MailBilancio never reaches it.
            Me.Columns.Add(Me.dcMailXbrlDoc)
            ' Messaggi is a Short; MessaggiCons, added later, matches it.
            Me.dcMessaggi = New System.Data.DataColumn("Messaggi", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMessaggi)
            Me.dcStartUp = New System.Data.DataColumn("StartUp", GetType(String), Nothing, System.Data.MappingType.Element)
            ' StartUp is a one-character flag, and the Rich_N block starts at the next ordinal.
            ' Code that stops before the Rich_N columns can use StartUp as the last column by
            ' name.
            Me.dcStartUp.MaxLength = 1
            Me.Columns.Add(Me.dcStartUp)
            ' The Rich_N, Comp_N and Erro_N blocks list their suffixes in the same non-numeric
            ' order: N01, a filler, N02, N03, N96, N98, N04, N06, N05, N07 and onward to N83. So
            ' the k-th column of each block shares a suffix, and Filler11, Filler12 and Filler13
            ' hold the second slot in each. Suffixes N29, N48, N49, N71, N99 and NA1 to NA5 are
            ' added only near the end, in their own small groups. Code that steps through a suffix
            ' should build names rather than add an offset to a block's first ordinal.
            Me.dcRich_N01 = New System.Data.DataColumn("Rich_N01", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Rich_N01 opens a block of 84 columns, Filler11 included. Comp_N01 therefore sits 84
            ' ordinals after Rich_N01, and each Comp_N column 84 after the Rich_N column of the
            ' same suffix. That offset holds only while both blocks keep the same length.
            Me.dcRich_N01.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N01)
            Me.dcFiller11 = New System.Data.DataColumn("Filler11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller11.MaxLength = 1
            ' Filler11 is one character wide like the Rich_N columns around it. Removing it would
            ' break the 84-column match between the Rich_N, Comp_N and Erro_N blocks.
            Me.Columns.Add(Me.dcFiller11)
            Me.dcRich_N02 = New System.Data.DataColumn("Rich_N02", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N02.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N02)
            Me.dcRich_N03 = New System.Data.DataColumn("Rich_N03", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N03.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N03)
            Me.dcRich_N96 = New System.Data.DataColumn("Rich_N96", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N96.MaxLength = 1
            ' Rich_N96 and Rich_N98 are fifth and sixth in the block, between N03 and N04. A
            ' suffix number says nothing about position: N96 comes well before N04.
            Me.Columns.Add(Me.dcRich_N96)
            Me.dcRich_N98 = New System.Data.DataColumn("Rich_N98", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N98.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N98)
            Me.dcRich_N04 = New System.Data.DataColumn("Rich_N04", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N04.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N04)
            Me.dcRich_N06 = New System.Data.DataColumn("Rich_N06", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N06.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N06)
            Me.dcRich_N05 = New System.Data.DataColumn("Rich_N05", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N05.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N05)
            Me.dcRich_N07 = New System.Data.DataColumn("Rich_N07", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N07.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N07)
            Me.dcRich_N08 = New System.Data.DataColumn("Rich_N08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N08.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N08)
            Me.dcRich_N09 = New System.Data.DataColumn("Rich_N09", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N09.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N09)
            Me.dcRich_N10 = New System.Data.DataColumn("Rich_N10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N10.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N10)
            Me.dcRich_N11 = New System.Data.DataColumn("Rich_N11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N11.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N11)
            Me.dcRich_N12 = New System.Data.DataColumn("Rich_N12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N12.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N12)
            Me.dcRich_N13 = New System.Data.DataColumn("Rich_N13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N13.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N13)
            Me.dcRich_N14 = New System.Data.DataColumn("Rich_N14", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N14.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N14)
            Me.dcRich_N15 = New System.Data.DataColumn("Rich_N15", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N15.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N15)
            Me.dcRich_N16 = New System.Data.DataColumn("Rich_N16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N16.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N16)
            Me.dcRich_N17 = New System.Data.DataColumn("Rich_N17", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N17.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N17)
            Me.dcRich_N18 = New System.Data.DataColumn("Rich_N18", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N18.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N18)
            Me.dcRich_N85 = New System.Data.DataColumn("Rich_N85", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N85.MaxLength = 1
            ' Rich_N85 sits between N18 and N19, while Rich_N84 is added much later, after N73.
            ' Two neighbouring suffix numbers can therefore be far apart in ordinal order.
            Me.Columns.Add(Me.dcRich_N85)
            Me.dcRich_N19 = New System.Data.DataColumn("Rich_N19", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N19.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N19)
            Me.dcRich_N20 = New System.Data.DataColumn("Rich_N20", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N20.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N20)
            Me.dcRich_N21 = New System.Data.DataColumn("Rich_N21", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N21.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N21)
            Me.dcRich_N22 = New System.Data.DataColumn("Rich_N22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N22.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N22)
            Me.dcRich_N23 = New System.Data.DataColumn("Rich_N23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N23.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N23)
            Me.dcRich_N24 = New System.Data.DataColumn("Rich_N24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N24.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N24)
            Me.dcRich_N25 = New System.Data.DataColumn("Rich_N25", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N25.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N25)
            Me.dcRich_N26 = New System.Data.DataColumn("Rich_N26", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N26.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N26)
            Me.dcRich_N65 = New System.Data.DataColumn("Rich_N65", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N65.MaxLength = 1
            ' N65 and N92 follow N26, and N90 falls between N27 and N28. The Comp_N, Erro_N and
            ' Bil_N columns that use these suffixes keep the same relative order.
            Me.Columns.Add(Me.dcRich_N65)
            Me.dcRich_N92 = New System.Data.DataColumn("Rich_N92", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N92.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N92)
            Me.dcRich_N27 = New System.Data.DataColumn("Rich_N27", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N27.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N27)
            Me.dcRich_N90 = New System.Data.DataColumn("Rich_N90", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N90.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N90)
            Me.dcRich_N28 = New System.Data.DataColumn("Rich_N28", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N28.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N28)
            Me.dcRich_N30 = New System.Data.DataColumn("Rich_N30", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N30.MaxLength = 1
            ' The block goes from N28 straight to N30. Rich_N29 is defined only near the end of
            ' the method, together with Comp_N29, Bil_N29 and Erro_N29.
            Me.Columns.Add(Me.dcRich_N30)
            Me.dcRich_N31 = New System.Data.DataColumn("Rich_N31", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N31.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N31)
            Me.dcRich_N32 = New System.Data.DataColumn("Rich_N32", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N32.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N32)
            Me.dcRich_N33 = New System.Data.DataColumn("Rich_N33", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N33.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N33)
            Me.dcRich_N34 = New System.Data.DataColumn("Rich_N34", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N34.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N34)
            Me.dcRich_N35 = New System.Data.DataColumn("Rich_N35", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N35.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N35)
            Me.dcRich_N69 = New System.Data.DataColumn("Rich_N69", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N69.MaxLength = 1
            ' Rich_N69 sits between N35 and N36. Bil_N69 keeps that placement, between Bil_N34 and
            ' Bil_N35.
            Me.Columns.Add(Me.dcRich_N69)
            Me.dcRich_N36 = New System.Data.DataColumn("Rich_N36", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N36.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N36)
            Me.dcRich_N37 = New System.Data.DataColumn("Rich_N37", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N37.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N37)
            Me.dcRich_N38 = New System.Data.DataColumn("Rich_N38", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N38.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N38)
            Me.dcRich_N39 = New System.Data.DataColumn("Rich_N39", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N39.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N39)
            Me.dcRich_N40 = New System.Data.DataColumn("Rich_N40", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N40.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N40)
            Me.dcRich_N41 = New System.Data.DataColumn("Rich_N41", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N41.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N41)
            Me.dcRich_N42 = New System.Data.DataColumn("Rich_N42", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N42.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N42)
            Me.dcRich_N43 = New System.Data.DataColumn("Rich_N43", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N43.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N43)
            Me.dcRich_N44 = New System.Data.DataColumn("Rich_N44", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N44.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N44)
            Me.dcRich_N45 = New System.Data.DataColumn("Rich_N45", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N45.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N45)
            Me.dcRich_N46 = New System.Data.DataColumn("Rich_N46", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N46.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N46)
            Me.dcRich_N47 = New System.Data.DataColumn("Rich_N47", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N47.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N47)
            Me.dcRich_N50 = New System.Data.DataColumn("Rich_N50", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N50.MaxLength = 1
            ' N47 is followed directly by N50. N48 and N49 come later in their own groups, and
            ' N56, N59 and N60 have no Rich_N column at all.
            Me.Columns.Add(Me.dcRich_N50)
            Me.dcRich_N51 = New System.Data.DataColumn("Rich_N51", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N51.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N51)
            Me.dcRich_N52 = New System.Data.DataColumn("Rich_N52", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N52.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N52)
            Me.dcRich_N53 = New System.Data.DataColumn("Rich_N53", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N53.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N53)
            Me.dcRich_N54 = New System.Data.DataColumn("Rich_N54", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N54.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N54)
            Me.dcRich_N55 = New System.Data.DataColumn("Rich_N55", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N55.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N55)
            Me.dcRich_N57 = New System.Data.DataColumn("Rich_N57", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Rich_N57 follows Rich_N55. No Rich_N56 is created, so Columns("Rich_N56") returns
            ' Nothing and row("Rich_N56") raises an exception.
            Me.dcRich_N57.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N57)
            Me.dcRich_N58 = New System.Data.DataColumn("Rich_N58", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N58.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N58)
            Me.dcRich_N61 = New System.Data.DataColumn("Rich_N61", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N61.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N61)
            Me.dcRich_N64 = New System.Data.DataColumn("Rich_N64", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N64.MaxLength = 1
            ' In this stretch the order is N61, N64, N66, N62, N63, N67, N70. The numbers are not
            ' ascending, and N65 already appeared near N26.
            Me.Columns.Add(Me.dcRich_N64)
            Me.dcRich_N66 = New System.Data.DataColumn("Rich_N66", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N66.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N66)
            Me.dcRich_N62 = New System.Data.DataColumn("Rich_N62", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N62.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N62)
            Me.dcRich_N63 = New System.Data.DataColumn("Rich_N63", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N63.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N63)
            Me.dcRich_N67 = New System.Data.DataColumn("Rich_N67", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N67.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N67)
            Me.dcRich_N70 = New System.Data.DataColumn("Rich_N70", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N70.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N70)
            Me.dcRich_N72 = New System.Data.DataColumn("Rich_N72", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N72.MaxLength = 1
            ' Rich_N72 follows N70. Rich_N71 is not in this block and is added near the end of the
            ' method in its own group.
            Me.Columns.Add(Me.dcRich_N72)
            Me.dcRich_N73 = New System.Data.DataColumn("Rich_N73", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N73.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N73)
            Me.dcRich_N84 = New System.Data.DataColumn("Rich_N84", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N84.MaxLength = 1
            ' Rich_N84 sits between N73 and N74, far from N85, which came right after N18.
            Me.Columns.Add(Me.dcRich_N84)
            Me.dcRich_N74 = New System.Data.DataColumn("Rich_N74", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N74.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N74)
            Me.dcRich_N75 = New System.Data.DataColumn("Rich_N75", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N75.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N75)
            Me.dcRich_N76 = New System.Data.DataColumn("Rich_N76", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N76.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N76)
            Me.dcRich_N77 = New System.Data.DataColumn("Rich_N77", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N77.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N77)
            Me.dcRich_N78 = New System.Data.DataColumn("Rich_N78", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N78.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N78)
            Me.dcRich_N68 = New System.Data.DataColumn("Rich_N68", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N68.MaxLength = 1
            ' Rich_N68 comes after N78 and before N79, so sorting suffix names gives a different
            ' order from the ordinals.
            Me.Columns.Add(Me.dcRich_N68)
            Me.dcRich_N79 = New System.Data.DataColumn("Rich_N79", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N79.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N79)
            Me.dcRich_N97 = New System.Data.DataColumn("Rich_N97", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N97.MaxLength = 1
            ' Rich_N97 falls between N79 and N80. N96, N97 and N98 are therefore spread across
            ' three separate points of the block.
            Me.Columns.Add(Me.dcRich_N97)
            Me.dcRich_N80 = New System.Data.DataColumn("Rich_N80", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N80.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N80)
            Me.dcRich_N81 = New System.Data.DataColumn("Rich_N81", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N81.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N81)
            Me.dcRich_N82 = New System.Data.DataColumn("Rich_N82", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N82.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N82)
            Me.dcRich_N83 = New System.Data.DataColumn("Rich_N83", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N83.MaxLength = 1
            ' Rich_N83 closes the Rich_N block, and Comp_N01 is the next column. The two blocks
            ' are contiguous in ItemArray, with nothing between them.
            Me.Columns.Add(Me.dcRich_N83)
            ' The Comp_N columns follow the Rich_N order exactly, with Filler12 in the second
            ' slot, and hold one character each.
            Me.dcComp_N01 = New System.Data.DataColumn("Comp_N01", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N01.MaxLength = 1
            ' Comp_N01 is 84 positions after Rich_N01. The same gap separates every Comp_N column
            ' from the Rich_N column of the same suffix, and Filler12 from Filler11.
            Me.Columns.Add(Me.dcComp_N01)
            Me.dcFiller12 = New System.Data.DataColumn("Filler12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller12.MaxLength = 1
            ' Filler12 holds the second slot of Comp_N just as Filler11 does in Rich_N. Both are
            ' one character wide, so a value copies between them unchanged.
            Me.Columns.Add(Me.dcFiller12)
            Me.dcComp_N02 = New System.Data.DataColumn("Comp_N02", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N02.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N02)
            Me.dcComp_N03 = New System.Data.DataColumn("Comp_N03", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N03.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N03)
            Me.dcComp_N96 = New System.Data.DataColumn("Comp_N96", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N96.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N96)
            Me.dcComp_N98 = New System.Data.DataColumn("Comp_N98", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N98.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N98)
            Me.dcComp_N04 = New System.Data.DataColumn("Comp_N04", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N04.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N04)
            Me.dcComp_N06 = New System.Data.DataColumn("Comp_N06", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N06.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N06)
            Me.dcComp_N05 = New System.Data.DataColumn("Comp_N05", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N05.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N05)
            Me.dcComp_N07 = New System.Data.DataColumn("Comp_N07", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N07.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N07)
            Me.dcComp_N08 = New System.Data.DataColumn("Comp_N08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N08.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N08)
            Me.dcComp_N09 = New System.Data.DataColumn("Comp_N09", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N09.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N09)
            Me.dcComp_N10 = New System.Data.DataColumn("Comp_N10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N10.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N10)
            Me.dcComp_N11 = New System.Data.DataColumn("Comp_N11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N11.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N11)
            Me.dcComp_N12 = New System.Data.DataColumn("Comp_N12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N12.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N12)
            Me.dcComp_N13 = New System.Data.DataColumn("Comp_N13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N13.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N13)
            Me.dcComp_N14 = New System.Data.DataColumn("Comp_N14", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N14.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N14)
            Me.dcComp_N15 = New System.Data.DataColumn("Comp_N15", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N15.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N15)
            Me.dcComp_N16 = New System.Data.DataColumn("Comp_N16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N16.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N16)
            Me.dcComp_N17 = New System.Data.DataColumn("Comp_N17", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N17.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N17)
            Me.dcComp_N18 = New System.Data.DataColumn("Comp_N18", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N18.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N18)
            Me.dcComp_N85 = New System.Data.DataColumn("Comp_N85", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N85.MaxLength = 1
            ' Comp_N85 sits between Comp_N18 and Comp_N19, in the same place as Rich_N85 in its
            ' block.
            Me.Columns.Add(Me.dcComp_N85)
            Me.dcComp_N19 = New System.Data.DataColumn("Comp_N19", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N19.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N19)
            Me.dcComp_N20 = New System.Data.DataColumn("Comp_N20", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N20.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N20)
            Me.dcComp_N21 = New System.Data.DataColumn("Comp_N21", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N21.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N21)
            Me.dcComp_N22 = New System.Data.DataColumn("Comp_N22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N22.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N22)
            Me.dcComp_N23 = New System.Data.DataColumn("Comp_N23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N23.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N23)
            Me.dcComp_N24 = New System.Data.DataColumn("Comp_N24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N24.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N24)
            Me.dcComp_N25 = New System.Data.DataColumn("Comp_N25", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N25.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N25)
            Me.dcComp_N26 = New System.Data.DataColumn("Comp_N26", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N26.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N26)
            Me.dcComp_N65 = New System.Data.DataColumn("Comp_N65", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N65.MaxLength = 1
            ' Comp_N65 and Comp_N92 follow Comp_N26, matching the Rich_N placement. Each is
            ' exactly 84 ordinals after its Rich_N twin.
            Me.Columns.Add(Me.dcComp_N65)
            Me.dcComp_N92 = New System.Data.DataColumn("Comp_N92", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N92.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N92)
            Me.dcComp_N27 = New System.Data.DataColumn("Comp_N27", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N27.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N27)
            Me.dcComp_N90 = New System.Data.DataColumn("Comp_N90", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N90.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N90)
            Me.dcComp_N28 = New System.Data.DataColumn("Comp_N28", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N28.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N28)
            Me.dcComp_N30 = New System.Data.DataColumn("Comp_N30", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N30.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N30)
            Me.dcComp_N31 = New System.Data.DataColumn("Comp_N31", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N31.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N31)
            Me.dcComp_N32 = New System.Data.DataColumn("Comp_N32", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N32.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N32)
            Me.dcComp_N33 = New System.Data.DataColumn("Comp_N33", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N33.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N33)
            Me.dcComp_N34 = New System.Data.DataColumn("Comp_N34", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N34.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N34)
            Me.dcComp_N35 = New System.Data.DataColumn("Comp_N35", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N35.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N35)
            Me.dcComp_N69 = New System.Data.DataColumn("Comp_N69", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N69.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N69)
            Me.dcComp_N36 = New System.Data.DataColumn("Comp_N36", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N36.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N36)
            Me.dcComp_N37 = New System.Data.DataColumn("Comp_N37", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N37.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N37)
            Me.dcComp_N38 = New System.Data.DataColumn("Comp_N38", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N38.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N38)
            Me.dcComp_N39 = New System.Data.DataColumn("Comp_N39", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N39.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N39)
            Me.dcComp_N40 = New System.Data.DataColumn("Comp_N40", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N40.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N40)
            Me.dcComp_N41 = New System.Data.DataColumn("Comp_N41", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N41.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N41)
            Me.dcComp_N42 = New System.Data.DataColumn("Comp_N42", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N42.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N42)
            Me.dcComp_N43 = New System.Data.DataColumn("Comp_N43", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N43.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N43)
            Me.dcComp_N44 = New System.Data.DataColumn("Comp_N44", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N44.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N44)
            Me.dcComp_N45 = New System.Data.DataColumn("Comp_N45", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N45.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N45)
            Me.dcComp_N46 = New System.Data.DataColumn("Comp_N46", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N46.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N46)
            Me.dcComp_N47 = New System.Data.DataColumn("Comp_N47", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N47.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N47)
            Me.dcComp_N50 = New System.Data.DataColumn("Comp_N50", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N50.MaxLength = 1
            ' Comp_N50 follows Comp_N47 directly. Comp_N48 and Comp_N49 are added near the end in
            ' their own groups.
            Me.Columns.Add(Me.dcComp_N50)
            Me.dcComp_N51 = New System.Data.DataColumn("Comp_N51", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N51.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N51)
            Me.dcComp_N52 = New System.Data.DataColumn("Comp_N52", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N52.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N52)
            Me.dcComp_N53 = New System.Data.DataColumn("Comp_N53", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N53.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N53)
            Me.dcComp_N54 = New System.Data.DataColumn("Comp_N54", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N54.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N54)
            Me.dcComp_N55 = New System.Data.DataColumn("Comp_N55", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N55.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N55)
            Me.dcComp_N57 = New System.Data.DataColumn("Comp_N57", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N57.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N57)
            Me.dcComp_N58 = New System.Data.DataColumn("Comp_N58", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N58.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N58)
            Me.dcComp_N61 = New System.Data.DataColumn("Comp_N61", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N61.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N61)
            Me.dcComp_N64 = New System.Data.DataColumn("Comp_N64", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N64.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N64)
            Me.dcComp_N66 = New System.Data.DataColumn("Comp_N66", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N66.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N66)
            Me.dcComp_N62 = New System.Data.DataColumn("Comp_N62", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N62.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N62)
            Me.dcComp_N63 = New System.Data.DataColumn("Comp_N63", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N63.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N63)
            Me.dcComp_N67 = New System.Data.DataColumn("Comp_N67", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N67.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N67)
            Me.dcComp_N70 = New System.Data.DataColumn("Comp_N70", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N70.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N70)
            Me.dcComp_N72 = New System.Data.DataColumn("Comp_N72", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N72.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N72)
            Me.dcComp_N73 = New System.Data.DataColumn("Comp_N73", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N73.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N73)
            Me.dcComp_N84 = New System.Data.DataColumn("Comp_N84", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N84.MaxLength = 1
            ' Comp_N84 sits between Comp_N73 and Comp_N74, the same spot as Rich_N84.
            Me.Columns.Add(Me.dcComp_N84)
            Me.dcComp_N74 = New System.Data.DataColumn("Comp_N74", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N74.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N74)
            Me.dcComp_N75 = New System.Data.DataColumn("Comp_N75", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N75.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N75)
            Me.dcComp_N76 = New System.Data.DataColumn("Comp_N76", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N76.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N76)
            Me.dcComp_N77 = New System.Data.DataColumn("Comp_N77", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N77.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N77)
            Me.dcComp_N78 = New System.Data.DataColumn("Comp_N78", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N78.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N78)
            Me.dcComp_N68 = New System.Data.DataColumn("Comp_N68", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N68.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N68)
            Me.dcComp_N79 = New System.Data.DataColumn("Comp_N79", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N79.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N79)
            Me.dcComp_N97 = New System.Data.DataColumn("Comp_N97", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N97.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N97)
            Me.dcComp_N80 = New System.Data.DataColumn("Comp_N80", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N80.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N80)
            Me.dcComp_N81 = New System.Data.DataColumn("Comp_N81", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N81.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N81)
            Me.dcComp_N82 = New System.Data.DataColumn("Comp_N82", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N82.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N82)
            Me.dcComp_N83 = New System.Data.DataColumn("Comp_N83", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N83.MaxLength = 1
            ' Comp_N83 ends the Comp_N block. The Rich_B and Comp_B blocks follow, so 40 B columns
            ' lie between it and Erro_N01.
            Me.Columns.Add(Me.dcComp_N83)
            ' The Rich_B and Comp_B blocks share the order B01, B02, B16, B17, B03, B18, B19, B20,
            ' B04 to B09, B11 to B15, B10. Erro_B01 to Erro_B20 are added later in plain numeric
            ' order, so the blocks do not line up by position.
            Me.dcRich_B01 = New System.Data.DataColumn("Rich_B01", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B01.MaxLength = 1
            ' Rich_B01 opens a 20-column block. Comp_B01 is 20 ordinals later, and each Comp_B
            ' column sits 20 after the Rich_B column of the same suffix, because the two blocks
            ' share their order.
            Me.Columns.Add(Me.dcRich_B01)
            Me.dcRich_B02 = New System.Data.DataColumn("Rich_B02", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B02.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B02)
            Me.dcRich_B16 = New System.Data.DataColumn("Rich_B16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B16.MaxLength = 1
            ' B16 and B17 come right after B02, and B18 to B20 after B03. B16 therefore comes
            ' before B03 in position.
            Me.Columns.Add(Me.dcRich_B16)
            Me.dcRich_B17 = New System.Data.DataColumn("Rich_B17", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B17.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B17)
            Me.dcRich_B03 = New System.Data.DataColumn("Rich_B03", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B03.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B03)
            Me.dcRich_B18 = New System.Data.DataColumn("Rich_B18", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B18.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B18)
            Me.dcRich_B19 = New System.Data.DataColumn("Rich_B19", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B19.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B19)
            Me.dcRich_B20 = New System.Data.DataColumn("Rich_B20", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B20.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B20)
            Me.dcRich_B04 = New System.Data.DataColumn("Rich_B04", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B04.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B04)
            Me.dcRich_B05 = New System.Data.DataColumn("Rich_B05", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B05.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B05)
            Me.dcRich_B06 = New System.Data.DataColumn("Rich_B06", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B06.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B06)
            Me.dcRich_B07 = New System.Data.DataColumn("Rich_B07", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B07.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B07)
            Me.dcRich_B08 = New System.Data.DataColumn("Rich_B08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B08.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B08)
            Me.dcRich_B09 = New System.Data.DataColumn("Rich_B09", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B09.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B09)
            Me.dcRich_B11 = New System.Data.DataColumn("Rich_B11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B11.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B11)
            Me.dcRich_B12 = New System.Data.DataColumn("Rich_B12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B12.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B12)
            Me.dcRich_B13 = New System.Data.DataColumn("Rich_B13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B13.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B13)
            Me.dcRich_B14 = New System.Data.DataColumn("Rich_B14", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B14.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B14)
            Me.dcRich_B15 = New System.Data.DataColumn("Rich_B15", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B15.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B15)
            Me.dcRich_B10 = New System.Data.DataColumn("Rich_B10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B10.MaxLength = 1
            ' Rich_B10 is the last Rich_B column in this block and is placed after B15. B21 to B25
            ' and B27 come much later in groups of three, and no Rich_B26 exists.
            Me.Columns.Add(Me.dcRich_B10)
            Me.dcComp_B01 = New System.Data.DataColumn("Comp_B01", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B01.MaxLength = 1
            ' Comp_B01 follows Rich_B10 at once, so the Rich_B and Comp_B blocks are contiguous.
            ' Comp_B01 is 20 ordinals after Rich_B01.
            Me.Columns.Add(Me.dcComp_B01)
            Me.dcComp_B02 = New System.Data.DataColumn("Comp_B02", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B02.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B02)
            Me.dcComp_B16 = New System.Data.DataColumn("Comp_B16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B16.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B16)
            Me.dcComp_B17 = New System.Data.DataColumn("Comp_B17", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B17.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B17)
            Me.dcComp_B03 = New System.Data.DataColumn("Comp_B03", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B03.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B03)
            Me.dcComp_B18 = New System.Data.DataColumn("Comp_B18", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B18.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B18)
            Me.dcComp_B19 = New System.Data.DataColumn("Comp_B19", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B19.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B19)
            Me.dcComp_B20 = New System.Data.DataColumn("Comp_B20", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B20.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B20)
            Me.dcComp_B04 = New System.Data.DataColumn("Comp_B04", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B04.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B04)
            Me.dcComp_B05 = New System.Data.DataColumn("Comp_B05", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B05.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B05)
            Me.dcComp_B06 = New System.Data.DataColumn("Comp_B06", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B06.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B06)
            Me.dcComp_B07 = New System.Data.DataColumn("Comp_B07", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B07.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B07)
            Me.dcComp_B08 = New System.Data.DataColumn("Comp_B08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B08.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B08)
            Me.dcComp_B09 = New System.Data.DataColumn("Comp_B09", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B09.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B09)
            Me.dcComp_B11 = New System.Data.DataColumn("Comp_B11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B11.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B11)
            Me.dcComp_B12 = New System.Data.DataColumn("Comp_B12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B12.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B12)
            Me.dcComp_B13 = New System.Data.DataColumn("Comp_B13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B13.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B13)
            Me.dcComp_B14 = New System.Data.DataColumn("Comp_B14", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B14.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B14)
            Me.dcComp_B15 = New System.Data.DataColumn("Comp_B15", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B15.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B15)
            Me.dcComp_B10 = New System.Data.DataColumn("Comp_B10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B10.MaxLength = 1
            ' Comp_B10 closes the Comp_B block. The next column, Erro_N01, switches back to the N
            ' suffixes and to the Short type.
            Me.Columns.Add(Me.dcComp_B10)
            ' The Erro_N columns are Short, unlike the one-character Rich_N and Comp_N columns
            ' they track. Filler13, which holds their second slot, is also Short.
            Me.dcErro_N01 = New System.Data.DataColumn("Erro_N01", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Erro_N01 begins the third 84-column block in the Rich_N order. It lies 124 ordinals
            ' after Comp_N01, counting 84 for Comp_N and 40 for the B blocks, and 208 after
            ' Rich_N01.
            Me.Columns.Add(Me.dcErro_N01)
            Me.dcFiller13 = New System.Data.DataColumn("Filler13", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Filler13 is a Short, unlike Filler11 and Filler12, which are one-character text. The
            ' three fillers share a slot position in their blocks but not a type.
            Me.Columns.Add(Me.dcFiller13)
            Me.dcErro_N02 = New System.Data.DataColumn("Erro_N02", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Erro values are 16-bit integers, so a value above 32767 cannot be stored. Text
            ' written to them must be a whole number: "1" is converted, "1a" is refused.
            Me.Columns.Add(Me.dcErro_N02)
            Me.dcErro_N03 = New System.Data.DataColumn("Erro_N03", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N03)
            Me.dcErro_N96 = New System.Data.DataColumn("Erro_N96", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N96)
            Me.dcErro_N98 = New System.Data.DataColumn("Erro_N98", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N98)
            Me.dcErro_N04 = New System.Data.DataColumn("Erro_N04", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N04)
            Me.dcErro_N06 = New System.Data.DataColumn("Erro_N06", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N06)
            Me.dcErro_N05 = New System.Data.DataColumn("Erro_N05", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N05)
            Me.dcErro_N07 = New System.Data.DataColumn("Erro_N07", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N07)
            Me.dcErro_N08 = New System.Data.DataColumn("Erro_N08", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N08)
            Me.dcErro_N09 = New System.Data.DataColumn("Erro_N09", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N09)
            Me.dcErro_N10 = New System.Data.DataColumn("Erro_N10", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N10)
            Me.dcErro_N11 = New System.Data.DataColumn("Erro_N11", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N11)
            Me.dcErro_N12 = New System.Data.DataColumn("Erro_N12", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N12)
            Me.dcErro_N13 = New System.Data.DataColumn("Erro_N13", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N13)
            Me.dcErro_N14 = New System.Data.DataColumn("Erro_N14", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N14)
            Me.dcErro_N15 = New System.Data.DataColumn("Erro_N15", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N15)
            Me.dcErro_N16 = New System.Data.DataColumn("Erro_N16", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N16)
            Me.dcErro_N17 = New System.Data.DataColumn("Erro_N17", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N17)
            Me.dcErro_N18 = New System.Data.DataColumn("Erro_N18", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N18)
            Me.dcErro_N85 = New System.Data.DataColumn("Erro_N85", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Erro_N85 sits between Erro_N18 and Erro_N19, the same place as Rich_N85 and
            ' Comp_N85.
            Me.Columns.Add(Me.dcErro_N85)
            Me.dcErro_N19 = New System.Data.DataColumn("Erro_N19", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N19)
            Me.dcErro_N20 = New System.Data.DataColumn("Erro_N20", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N20)
            Me.dcErro_N21 = New System.Data.DataColumn("Erro_N21", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N21)
            Me.dcErro_N22 = New System.Data.DataColumn("Erro_N22", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N22)
            Me.dcErro_N23 = New System.Data.DataColumn("Erro_N23", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N23)
            Me.dcErro_N24 = New System.Data.DataColumn("Erro_N24", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N24)
            Me.dcErro_N25 = New System.Data.DataColumn("Erro_N25", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N25)
            Me.dcErro_N26 = New System.Data.DataColumn("Erro_N26", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N26)
            Me.dcErro_N65 = New System.Data.DataColumn("Erro_N65", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N65)
            Me.dcErro_N92 = New System.Data.DataColumn("Erro_N92", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Erro_N92 follows Erro_N65, matching the Rich_N and Comp_N order.
            Me.Columns.Add(Me.dcErro_N92)
            Me.dcErro_N27 = New System.Data.DataColumn("Erro_N27", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N27)
            Me.dcErro_N90 = New System.Data.DataColumn("Erro_N90", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N90)
            Me.dcErro_N28 = New System.Data.DataColumn("Erro_N28", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N28)
            Me.dcErro_N30 = New System.Data.DataColumn("Erro_N30", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N30)
            Me.dcErro_N31 = New System.Data.DataColumn("Erro_N31", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N31)
            Me.dcErro_N32 = New System.Data.DataColumn("Erro_N32", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N32)
            Me.dcErro_N33 = New System.Data.DataColumn("Erro_N33", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N33)
            Me.dcErro_N34 = New System.Data.DataColumn("Erro_N34", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N34)
            Me.dcErro_N35 = New System.Data.DataColumn("Erro_N35", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N35)
            Me.dcErro_N69 = New System.Data.DataColumn("Erro_N69", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N69)
            Me.dcErro_N36 = New System.Data.DataColumn("Erro_N36", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N36)
            Me.dcErro_N37 = New System.Data.DataColumn("Erro_N37", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N37)
            Me.dcErro_N38 = New System.Data.DataColumn("Erro_N38", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N38)
            Me.dcErro_N39 = New System.Data.DataColumn("Erro_N39", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N39)
            Me.dcErro_N40 = New System.Data.DataColumn("Erro_N40", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N40)
            Me.dcErro_N41 = New System.Data.DataColumn("Erro_N41", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N41)
            Me.dcErro_N42 = New System.Data.DataColumn("Erro_N42", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N42)
            Me.dcErro_N43 = New System.Data.DataColumn("Erro_N43", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N43)
            Me.dcErro_N44 = New System.Data.DataColumn("Erro_N44", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N44)
            Me.dcErro_N45 = New System.Data.DataColumn("Erro_N45", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N45)
            Me.dcErro_N46 = New System.Data.DataColumn("Erro_N46", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N46)
            Me.dcErro_N47 = New System.Data.DataColumn("Erro_N47", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N47)
            Me.dcErro_N50 = New System.Data.DataColumn("Erro_N50", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Erro_N50 follows Erro_N47 directly. Erro_N48 and Erro_N49 are Short columns added
            ' near the end of the method.
            Me.Columns.Add(Me.dcErro_N50)
            Me.dcErro_N51 = New System.Data.DataColumn("Erro_N51", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N51)
            Me.dcErro_N52 = New System.Data.DataColumn("Erro_N52", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N52)
            Me.dcErro_N53 = New System.Data.DataColumn("Erro_N53", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N53)
            Me.dcErro_N54 = New System.Data.DataColumn("Erro_N54", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N54)
            Me.dcErro_N55 = New System.Data.DataColumn("Erro_N55", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N55)
            Me.dcErro_N57 = New System.Data.DataColumn("Erro_N57", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N57)
            Me.dcErro_N58 = New System.Data.DataColumn("Erro_N58", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N58)
            Me.dcErro_N61 = New System.Data.DataColumn("Erro_N61", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N61)
            Me.dcErro_N64 = New System.Data.DataColumn("Erro_N64", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N64)
            Me.dcErro_N66 = New System.Data.DataColumn("Erro_N66", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N66)
            Me.dcErro_N62 = New System.Data.DataColumn("Erro_N62", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N62)
            Me.dcErro_N63 = New System.Data.DataColumn("Erro_N63", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N63)
            Me.dcErro_N67 = New System.Data.DataColumn("Erro_N67", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N67)
            Me.dcErro_N70 = New System.Data.DataColumn("Erro_N70", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N70)
            Me.dcErro_N72 = New System.Data.DataColumn("Erro_N72", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N72)
            Me.dcErro_N73 = New System.Data.DataColumn("Erro_N73", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N73)
            Me.dcErro_N84 = New System.Data.DataColumn("Erro_N84", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N84)
            Me.dcErro_N74 = New System.Data.DataColumn("Erro_N74", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N74)
            Me.dcErro_N75 = New System.Data.DataColumn("Erro_N75", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N75)
            Me.dcErro_N76 = New System.Data.DataColumn("Erro_N76", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N76)
            Me.dcErro_N77 = New System.Data.DataColumn("Erro_N77", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N77)
            Me.dcErro_N78 = New System.Data.DataColumn("Erro_N78", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N78)
            Me.dcErro_N68 = New System.Data.DataColumn("Erro_N68", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N68)
            Me.dcErro_N79 = New System.Data.DataColumn("Erro_N79", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N79)
            Me.dcErro_N97 = New System.Data.DataColumn("Erro_N97", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N97)
            Me.dcErro_N80 = New System.Data.DataColumn("Erro_N80", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N80)
            Me.dcErro_N81 = New System.Data.DataColumn("Erro_N81", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N81)
            Me.dcErro_N82 = New System.Data.DataColumn("Erro_N82", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N82)
            Me.dcErro_N83 = New System.Data.DataColumn("Erro_N83", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Erro_N83 closes the Erro_N block. Bil_N03 follows, so at this boundary the column
            ' type changes from Short to one-character text.
            Me.Columns.Add(Me.dcErro_N83)
            ' Bil_N columns exist for only a subset of the suffixes. A name such as Bil_N01, built
            ' for a suffix outside that subset, is not in this table.
            Me.dcBil_N03 = New System.Data.DataColumn("Bil_N03", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Bil_N starts at N03, not N01. There are 32 Bil_N columns in this run, plus Bil_N29
            ' later, 33 in all, and no filler slot.
            Me.dcBil_N03.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N03)
            Me.dcBil_N98 = New System.Data.DataColumn("Bil_N98", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N98.MaxLength = 1
            ' Bil_N98 comes right after Bil_N03 and before Bil_N06, keeping the Rich_N order in
            ' which N98 precedes N04, N06 and N05.
            Me.Columns.Add(Me.dcBil_N98)
            Me.dcBil_N06 = New System.Data.DataColumn("Bil_N06", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N06.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N06)
            Me.dcBil_N08 = New System.Data.DataColumn("Bil_N08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N08.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N08)
            Me.dcBil_N12 = New System.Data.DataColumn("Bil_N12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N12.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N12)
            Me.dcBil_N13 = New System.Data.DataColumn("Bil_N13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N13.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N13)
            Me.dcBil_N14 = New System.Data.DataColumn("Bil_N14", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N14.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N14)
            Me.dcBil_N15 = New System.Data.DataColumn("Bil_N15", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N15.MaxLength = 1
            ' Bil_N14 and Bil_N15 exist, but the BilC_N block has neither. A name switched from
            ' Bil_ to BilC_ can therefore point at a missing column.
            Me.Columns.Add(Me.dcBil_N15)
            Me.dcBil_N16 = New System.Data.DataColumn("Bil_N16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N16.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N16)
            Me.dcBil_N20 = New System.Data.DataColumn("Bil_N20", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N20.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N20)
            Me.dcBil_N22 = New System.Data.DataColumn("Bil_N22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N22.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N22)
            Me.dcBil_N23 = New System.Data.DataColumn("Bil_N23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N23.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N23)
            Me.dcBil_N26 = New System.Data.DataColumn("Bil_N26", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N26.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N26)
            Me.dcBil_N65 = New System.Data.DataColumn("Bil_N65", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Bil_N65 and Bil_N92 follow Bil_N26 and come before Bil_N27, matching the Rich_N
            ' order. BilC_N has neither suffix.
            Me.dcBil_N65.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N65)
            Me.dcBil_N92 = New System.Data.DataColumn("Bil_N92", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N92.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N92)
            Me.dcBil_N27 = New System.Data.DataColumn("Bil_N27", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N27.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N27)
            Me.dcBil_N28 = New System.Data.DataColumn("Bil_N28", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N28.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N28)
            Me.dcBil_N34 = New System.Data.DataColumn("Bil_N34", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N34.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N34)
            Me.dcBil_N69 = New System.Data.DataColumn("Bil_N69", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Bil_N69 sits between Bil_N34 and Bil_N35, the same relative place as Rich_N69.
            Me.dcBil_N69.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N69)
            Me.dcBil_N35 = New System.Data.DataColumn("Bil_N35", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N35.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N35)
            Me.dcBil_N37 = New System.Data.DataColumn("Bil_N37", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N37.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N37)
            Me.dcBil_N38 = New System.Data.DataColumn("Bil_N38", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N38.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N38)
            Me.dcBil_N40 = New System.Data.DataColumn("Bil_N40", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N40.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N40)
            Me.dcBil_N41 = New System.Data.DataColumn("Bil_N41", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N41.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N41)
            Me.dcBil_N42 = New System.Data.DataColumn("Bil_N42", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N42.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N42)
            Me.dcBil_N44 = New System.Data.DataColumn("Bil_N44", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N44.MaxLength = 1
            ' Bil_N44 is followed by Bil_N46, with no Bil_N45. Gaps like this occur throughout the
            ' block.
            Me.Columns.Add(Me.dcBil_N44)
            Me.dcBil_N46 = New System.Data.DataColumn("Bil_N46", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N46.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N46)
            Me.dcBil_N52 = New System.Data.DataColumn("Bil_N52", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N52.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N52)
            Me.dcBil_N53 = New System.Data.DataColumn("Bil_N53", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N53.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N53)
            Me.dcBil_N55 = New System.Data.DataColumn("Bil_N55", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N55.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N55)
            Me.dcBil_N64 = New System.Data.DataColumn("Bil_N64", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N64.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N64)
            Me.dcBil_N67 = New System.Data.DataColumn("Bil_N67", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N67.MaxLength = 1
            ' Bil_N67 ends the Bil_N block. The next column, RichC_B01, starts the B blocks with
            ' the C letter.
            Me.Columns.Add(Me.dcBil_N67)
            ' RichC_B and CompC_B keep the same suffix order as Rich_B and Comp_B, from B01, B02,
            ' B16, B17, B03 to B10.
            Me.dcRichC_B01 = New System.Data.DataColumn("RichC_B01", GetType(String), Nothing, System.Data.MappingType.Element)
            ' RichC_B01 opens a 20-column block, and CompC_B01 starts 20 ordinals later. The
            ' suffix order here matches Rich_B, so RichC_B and Rich_B pair suffix for suffix.
            Me.dcRichC_B01.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B01)
            Me.dcRichC_B02 = New System.Data.DataColumn("RichC_B02", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B02.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B02)
            Me.dcRichC_B16 = New System.Data.DataColumn("RichC_B16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B16.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B16)
            Me.dcRichC_B17 = New System.Data.DataColumn("RichC_B17", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B17.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B17)
            Me.dcRichC_B03 = New System.Data.DataColumn("RichC_B03", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B03.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B03)
            Me.dcRichC_B18 = New System.Data.DataColumn("RichC_B18", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B18.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B18)
            Me.dcRichC_B19 = New System.Data.DataColumn("RichC_B19", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B19.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B19)
            Me.dcRichC_B20 = New System.Data.DataColumn("RichC_B20", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B20.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B20)
            Me.dcRichC_B04 = New System.Data.DataColumn("RichC_B04", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B04.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B04)
            Me.dcRichC_B05 = New System.Data.DataColumn("RichC_B05", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B05.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B05)
            Me.dcRichC_B06 = New System.Data.DataColumn("RichC_B06", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B06.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B06)
            Me.dcRichC_B07 = New System.Data.DataColumn("RichC_B07", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B07.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B07)
            Me.dcRichC_B08 = New System.Data.DataColumn("RichC_B08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B08.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B08)
            Me.dcRichC_B09 = New System.Data.DataColumn("RichC_B09", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B09.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B09)
            Me.dcRichC_B11 = New System.Data.DataColumn("RichC_B11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B11.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B11)
            Me.dcRichC_B12 = New System.Data.DataColumn("RichC_B12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B12.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B12)
            Me.dcRichC_B13 = New System.Data.DataColumn("RichC_B13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B13.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B13)
            Me.dcRichC_B14 = New System.Data.DataColumn("RichC_B14", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B14.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B14)
            Me.dcRichC_B15 = New System.Data.DataColumn("RichC_B15", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B15.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B15)
            Me.dcRichC_B10 = New System.Data.DataColumn("RichC_B10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B10.MaxLength = 1
            ' RichC_B10 closes RichC_B. As in Rich_B, B10 comes after B15, not between B09 and
            ' B11.
            Me.Columns.Add(Me.dcRichC_B10)
            Me.dcCompC_B01 = New System.Data.DataColumn("CompC_B01", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B01.MaxLength = 1
            ' CompC_B01 follows RichC_B10 at once, so the two consolidated B blocks are
            ' contiguous.
            Me.Columns.Add(Me.dcCompC_B01)
            Me.dcCompC_B02 = New System.Data.DataColumn("CompC_B02", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B02.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B02)
            Me.dcCompC_B16 = New System.Data.DataColumn("CompC_B16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B16.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B16)
            Me.dcCompC_B17 = New System.Data.DataColumn("CompC_B17", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B17.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B17)
            Me.dcCompC_B03 = New System.Data.DataColumn("CompC_B03", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B03.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B03)
            Me.dcCompC_B18 = New System.Data.DataColumn("CompC_B18", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B18.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B18)
            Me.dcCompC_B19 = New System.Data.DataColumn("CompC_B19", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B19.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B19)
            Me.dcCompC_B20 = New System.Data.DataColumn("CompC_B20", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B20.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B20)
            Me.dcCompC_B04 = New System.Data.DataColumn("CompC_B04", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B04.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B04)
            Me.dcCompC_B05 = New System.Data.DataColumn("CompC_B05", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B05.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B05)
            Me.dcCompC_B06 = New System.Data.DataColumn("CompC_B06", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B06.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B06)
            Me.dcCompC_B07 = New System.Data.DataColumn("CompC_B07", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B07.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B07)
            Me.dcCompC_B08 = New System.Data.DataColumn("CompC_B08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B08.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B08)
            Me.dcCompC_B09 = New System.Data.DataColumn("CompC_B09", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B09.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B09)
            Me.dcCompC_B11 = New System.Data.DataColumn("CompC_B11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B11.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B11)
            Me.dcCompC_B12 = New System.Data.DataColumn("CompC_B12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B12.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B12)
            Me.dcCompC_B13 = New System.Data.DataColumn("CompC_B13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B13.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B13)
            Me.dcCompC_B14 = New System.Data.DataColumn("CompC_B14", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B14.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B14)
            Me.dcCompC_B15 = New System.Data.DataColumn("CompC_B15", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B15.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B15)
            Me.dcCompC_B10 = New System.Data.DataColumn("CompC_B10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B10.MaxLength = 1
            ' CompC_B10 ends the consolidated B blocks in this part. The B21 and later suffixes
            ' are added further down in groups of three.
            Me.Columns.Add(Me.dcCompC_B10)
            ' RaccordoPdcCee is text of at most 6 characters.
            Me.dcRaccordoPdcCee = New System.Data.DataColumn("RaccordoPdcCee", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRaccordoPdcCee.MaxLength = 6
            Me.Columns.Add(Me.dcRaccordoPdcCee)
            Me.dcScRettiCont = New System.Data.DataColumn("ScRettiCont", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ScRettiCont is a one-character flag between RaccordoPdcCee and CodiceProfilo. It has
            ' no twin in any suffix style.
            Me.dcScRettiCont.MaxLength = 1
            Me.Columns.Add(Me.dcScRettiCont)
            ' CodiceProfilo and CodiceProfiloCons both allow 5 characters, so a value copies
            ' between them unchanged.
            Me.dcCodiceProfilo = New System.Data.DataColumn("CodiceProfilo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodiceProfilo.MaxLength = 5
            Me.Columns.Add(Me.dcCodiceProfilo)
            ' Each TipoDoc column holds up to 12 characters. They are added in the order 11, 16,
            ' 09, 17, 18, 15, 10, 14, and TipoDoc19 is appended far later, so their ordinals are
            ' neither sorted nor adjacent.
            Me.dcTipoDoc11 = New System.Data.DataColumn("TipoDoc11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDoc11.MaxLength = 12
            Me.Columns.Add(Me.dcTipoDoc11)
            Me.dcTipoDoc16 = New System.Data.DataColumn("TipoDoc16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDoc16.MaxLength = 12
            Me.Columns.Add(Me.dcTipoDoc16)
            Me.dcTipoDoc09 = New System.Data.DataColumn("TipoDoc09", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDoc09.MaxLength = 12
            Me.Columns.Add(Me.dcTipoDoc09)
            Me.dcTipoDoc17 = New System.Data.DataColumn("TipoDoc17", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDoc17.MaxLength = 12
            ' TipoDoc17 sits fourth among the TipoDoc columns, after TipoDoc09, so the numbers do
            ' not give the position.
            Me.Columns.Add(Me.dcTipoDoc17)
            Me.dcTipoDoc18 = New System.Data.DataColumn("TipoDoc18", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDoc18.MaxLength = 12
            Me.Columns.Add(Me.dcTipoDoc18)
            Me.dcTipoDoc15 = New System.Data.DataColumn("TipoDoc15", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDoc15.MaxLength = 12
            Me.Columns.Add(Me.dcTipoDoc15)
            Me.dcTipoDoc10 = New System.Data.DataColumn("TipoDoc10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDoc10.MaxLength = 12
            Me.Columns.Add(Me.dcTipoDoc10)
            Me.dcTipoDoc14 = New System.Data.DataColumn("TipoDoc14", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDoc14.MaxLength = 12
            ' TipoDoc12, TipoDoc13 and any TipoDoc numbered below 09 are never created. A loop
            ' over a numeric range of TipoDoc names must skip the missing ones.
            Me.Columns.Add(Me.dcTipoDoc14)
            ' FirmaDoc and LinguaDocumenti are Short. FirmaDocCons, later on, matches FirmaDoc's
            ' type.
            Me.dcFirmaDoc = New System.Data.DataColumn("FirmaDoc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcFirmaDoc)
            Me.dcLinguaDocumenti = New System.Data.DataColumn("LinguaDocumenti", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' LinguaDocumenti and LinguaStp are separate Short columns. LinguaStp has a Con twin,
            ' but no LinguaDocumentiCon exists.
            Me.Columns.Add(Me.dcLinguaDocumenti)
            ' The Bilancio and Rela columns here are 12 characters wide. Filler16 sits among them
            ' with the same width and shifts every later ordinal like any other column.
            Me.dcBilancioOrd = New System.Data.DataColumn("BilancioOrd", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilancioOrd.MaxLength = 12
            Me.Columns.Add(Me.dcBilancioOrd)
            Me.dcBilancioAbb = New System.Data.DataColumn("BilancioAbb", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilancioAbb.MaxLength = 12
            Me.Columns.Add(Me.dcBilancioAbb)
            Me.dcBilancioCons = New System.Data.DataColumn("BilancioCons", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilancioCons.MaxLength = 12
            ' BilancioCons ends in Cons but is a 12-character text column like BilancioOrd and
            ' BilancioAbb. The suffix tells nothing about a column's type or width.
            Me.Columns.Add(Me.dcBilancioCons)
            Me.dcRelaReviCons = New System.Data.DataColumn("RelaReviCons", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRelaReviCons.MaxLength = 12
            ' RelaReviCons, RelaColleCons and RelaGestCons are 12 characters wide. RelaColleCons
            ' spells Colle with a final e, unlike the RelaColl stem of RelaCollWGen and
            ' MailRelaColl.
            Me.Columns.Add(Me.dcRelaReviCons)
            Me.dcFiller16 = New System.Data.DataColumn("Filler16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller16.MaxLength = 12
            Me.Columns.Add(Me.dcFiller16)
            Me.dcRelaColleCons = New System.Data.DataColumn("RelaColleCons", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRelaColleCons.MaxLength = 12
            Me.Columns.Add(Me.dcRelaColleCons)
            Me.dcTipoDocAlleCons = New System.Data.DataColumn("TipoDocAlleCons", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDocAlleCons.MaxLength = 12
            ' TipoDocAlleCons shares the 12-character width of the TipoDoc columns, so a value
            ' copies between it and any of them unchanged.
            Me.Columns.Add(Me.dcTipoDocAlleCons)
            Me.dcRelaGestCons = New System.Data.DataColumn("RelaGestCons", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRelaGestCons.MaxLength = 12
            Me.Columns.Add(Me.dcRelaGestCons)
            Me.dcVerbApproCons = New System.Data.DataColumn("VerbApproCons", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVerbApproCons.MaxLength = 12
            ' VerbApproCons uses the stem VerbAppro, while the flags use VerbAppr. Adding or
            ' removing Cons does not turn one name into the other.
            Me.Columns.Add(Me.dcVerbApproCons)
            Me.dcFirmaDocCons = New System.Data.DataColumn("FirmaDocCons", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' FirmaDocCons is a Short next to 12-character text columns. A positional copy across
            ' this stretch must change type at this slot.
            Me.Columns.Add(Me.dcFirmaDocCons)
            Me.dcFiller17 = New System.Data.DataColumn("Filler17", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFiller17.MaxLength = 1
            ' Filler17 is one character wide and the last column before the consolidated N blocks.
            Me.Columns.Add(Me.dcFiller17)
            ' The RichC_N set differs from Rich_N. It has no filler slot, omits suffixes such as
            ' N14, N15 and N17, and adds N87, N88, N89, N91, N59 and N60. RichC_N72 and RichC_N19
            ' are appended near the end together with their CompC and ErroC twins.
            Me.dcRichC_N01 = New System.Data.DataColumn("RichC_N01", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N01.MaxLength = 1
            ' RichC_N01 opens a 57-column block. CompC_N01 is 57 ordinals later and ErroC_N01 114
            ' later, because CompC_N and ErroC_N repeat this order with the same count.
            Me.Columns.Add(Me.dcRichC_N01)
            Me.dcRichC_N02 = New System.Data.DataColumn("RichC_N02", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N02.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N02)
            Me.dcRichC_N03 = New System.Data.DataColumn("RichC_N03", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N03.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N03)
            Me.dcRichC_N04 = New System.Data.DataColumn("RichC_N04", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N04.MaxLength = 1
            ' RichC_N04 follows RichC_N03 directly. N96 and N98, which sit between those suffixes
            ' in Rich_N, have no consolidated column.
            Me.Columns.Add(Me.dcRichC_N04)
            Me.dcRichC_N06 = New System.Data.DataColumn("RichC_N06", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N06.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N06)
            Me.dcRichC_N05 = New System.Data.DataColumn("RichC_N05", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N05.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N05)
            Me.dcRichC_N07 = New System.Data.DataColumn("RichC_N07", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N07.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N07)
            Me.dcRichC_N08 = New System.Data.DataColumn("RichC_N08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N08.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N08)
            Me.dcRichC_N09 = New System.Data.DataColumn("RichC_N09", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N09.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N09)
            Me.dcRichC_N10 = New System.Data.DataColumn("RichC_N10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N10.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N10)
            Me.dcRichC_N11 = New System.Data.DataColumn("RichC_N11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N11.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N11)
            Me.dcRichC_N12 = New System.Data.DataColumn("RichC_N12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N12.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N12)
            Me.dcRichC_N13 = New System.Data.DataColumn("RichC_N13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N13.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N13)
            Me.dcRichC_N16 = New System.Data.DataColumn("RichC_N16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N16.MaxLength = 1
            ' RichC_N16 follows RichC_N13 and is followed by RichC_N18. N14, N15 and N17 are
            ' skipped, so ordinal arithmetic based on Rich_N does not apply here.
            Me.Columns.Add(Me.dcRichC_N16)
            Me.dcRichC_N18 = New System.Data.DataColumn("RichC_N18", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N18.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N18)
            Me.dcRichC_N85 = New System.Data.DataColumn("RichC_N85", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N85.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N85)
            Me.dcRichC_N20 = New System.Data.DataColumn("RichC_N20", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N20.MaxLength = 1
            ' RichC_N20 follows RichC_N85 with no RichC_N19 between them. RichC_N19 and its twins
            ' are appended near the end of the method.
            Me.Columns.Add(Me.dcRichC_N20)
            Me.dcRichC_N21 = New System.Data.DataColumn("RichC_N21", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N21.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N21)
            Me.dcRichC_N22 = New System.Data.DataColumn("RichC_N22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N22.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N22)
            Me.dcRichC_N23 = New System.Data.DataColumn("RichC_N23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N23.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N23)
            Me.dcRichC_N25 = New System.Data.DataColumn("RichC_N25", GetType(String), Nothing, System.Data.MappingType.Element)
            ' RichC_N25 follows RichC_N23. No RichC_N24 exists, although Rich_N24 does.
            Me.dcRichC_N25.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N25)
            Me.dcRichC_N26 = New System.Data.DataColumn("RichC_N26", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N26.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N26)
            Me.dcRichC_N27 = New System.Data.DataColumn("RichC_N27", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N27.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N27)
            Me.dcRichC_N90 = New System.Data.DataColumn("RichC_N90", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N90.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N90)
            Me.dcRichC_N28 = New System.Data.DataColumn("RichC_N28", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N28.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N28)
            Me.dcRichC_N30 = New System.Data.DataColumn("RichC_N30", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N30.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N30)
            Me.dcRichC_N31 = New System.Data.DataColumn("RichC_N31", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N31.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N31)
            Me.dcRichC_N32 = New System.Data.DataColumn("RichC_N32", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N32.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N32)
            Me.dcRichC_N37 = New System.Data.DataColumn("RichC_N37", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N37.MaxLength = 1
            ' RichC_N37 follows RichC_N32. N33 to N36 and N69 have no consolidated columns.
            Me.Columns.Add(Me.dcRichC_N37)
            Me.dcRichC_N38 = New System.Data.DataColumn("RichC_N38", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N38.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N38)
            Me.dcRichC_N39 = New System.Data.DataColumn("RichC_N39", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N39.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N39)
            Me.dcRichC_N40 = New System.Data.DataColumn("RichC_N40", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N40.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N40)
            Me.dcRichC_N41 = New System.Data.DataColumn("RichC_N41", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N41.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N41)
            Me.dcRichC_N45 = New System.Data.DataColumn("RichC_N45", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N45.MaxLength = 1
            ' RichC_N45 follows RichC_N41, skipping N42 to N44, which exist in Rich_N.
            Me.Columns.Add(Me.dcRichC_N45)
            Me.dcRichC_N46 = New System.Data.DataColumn("RichC_N46", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N46.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N46)
            Me.dcRichC_N47 = New System.Data.DataColumn("RichC_N47", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N47.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N47)
            Me.dcRichC_N50 = New System.Data.DataColumn("RichC_N50", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N50.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N50)
            Me.dcRichC_N51 = New System.Data.DataColumn("RichC_N51", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N51.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N51)
            Me.dcRichC_N52 = New System.Data.DataColumn("RichC_N52", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N52.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N52)
            Me.dcRichC_N53 = New System.Data.DataColumn("RichC_N53", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N53.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N53)
            Me.dcRichC_N54 = New System.Data.DataColumn("RichC_N54", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N54.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N54)
            Me.dcRichC_N61 = New System.Data.DataColumn("RichC_N61", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N61.MaxLength = 1
            ' RichC_N61 follows RichC_N54. N55, N57 and N58 have no consolidated columns.
            Me.Columns.Add(Me.dcRichC_N61)
            Me.dcRichC_N62 = New System.Data.DataColumn("RichC_N62", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N62.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N62)
            Me.dcRichC_N63 = New System.Data.DataColumn("RichC_N63", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N63.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N63)
            Me.dcRichC_N73 = New System.Data.DataColumn("RichC_N73", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N73.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N73)
            Me.dcRichC_N84 = New System.Data.DataColumn("RichC_N84", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N84.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N84)
            Me.dcRichC_N74 = New System.Data.DataColumn("RichC_N74", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N74.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N74)
            Me.dcRichC_N75 = New System.Data.DataColumn("RichC_N75", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N75.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N75)
            Me.dcRichC_N68 = New System.Data.DataColumn("RichC_N68", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N68.MaxLength = 1
            ' RichC_N68 comes before RichC_N81, keeping the relative order of Rich_N, where N68
            ' precedes N81.
            Me.Columns.Add(Me.dcRichC_N68)
            Me.dcRichC_N81 = New System.Data.DataColumn("RichC_N81", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N81.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N81)
            Me.dcRichC_N82 = New System.Data.DataColumn("RichC_N82", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N82.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N82)
            Me.dcRichC_N87 = New System.Data.DataColumn("RichC_N87", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N87.MaxLength = 1
            ' RichC_N87, N88, N89 and N91 have no Rich_N, Comp_N or Erro_N twin. They exist only
            ' in the consolidated blocks.
            Me.Columns.Add(Me.dcRichC_N87)
            Me.dcRichC_N88 = New System.Data.DataColumn("RichC_N88", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N88.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N88)
            Me.dcRichC_N89 = New System.Data.DataColumn("RichC_N89", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N89.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N89)
            Me.dcRichC_N91 = New System.Data.DataColumn("RichC_N91", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N91.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N91)
            Me.dcRichC_N59 = New System.Data.DataColumn("RichC_N59", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N59.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N59)
            Me.dcRichC_N60 = New System.Data.DataColumn("RichC_N60", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N60.MaxLength = 1
            ' RichC_N60 ends the block. CompC_N01 is the next ordinal, so RichC_N and CompC_N are
            ' contiguous in ItemArray.
            Me.Columns.Add(Me.dcRichC_N60)
            ' The CompC_N columns follow the RichC_N order exactly and hold one character each.
            Me.dcCompC_N01 = New System.Data.DataColumn("CompC_N01", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N01.MaxLength = 1
            ' CompC_N01 is 57 ordinals after RichC_N01. Each CompC_N column keeps that distance
            ' from the RichC_N column of the same suffix.
            Me.Columns.Add(Me.dcCompC_N01)
            Me.dcCompC_N02 = New System.Data.DataColumn("CompC_N02", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N02.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N02)
            Me.dcCompC_N03 = New System.Data.DataColumn("CompC_N03", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N03.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N03)
            Me.dcCompC_N04 = New System.Data.DataColumn("CompC_N04", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N04.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N04)
            Me.dcCompC_N06 = New System.Data.DataColumn("CompC_N06", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N06.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N06)
            Me.dcCompC_N05 = New System.Data.DataColumn("CompC_N05", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N05.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N05)
            Me.dcCompC_N07 = New System.Data.DataColumn("CompC_N07", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N07.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N07)
            Me.dcCompC_N08 = New System.Data.DataColumn("CompC_N08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N08.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N08)
            Me.dcCompC_N09 = New System.Data.DataColumn("CompC_N09", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N09.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N09)
            Me.dcCompC_N10 = New System.Data.DataColumn("CompC_N10", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N10.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N10)
            Me.dcCompC_N11 = New System.Data.DataColumn("CompC_N11", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N11.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N11)
            Me.dcCompC_N12 = New System.Data.DataColumn("CompC_N12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N12.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N12)
            Me.dcCompC_N13 = New System.Data.DataColumn("CompC_N13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N13.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N13)
            Me.dcCompC_N16 = New System.Data.DataColumn("CompC_N16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N16.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N16)
            Me.dcCompC_N18 = New System.Data.DataColumn("CompC_N18", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N18.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N18)
            Me.dcCompC_N85 = New System.Data.DataColumn("CompC_N85", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N85.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N85)
            Me.dcCompC_N20 = New System.Data.DataColumn("CompC_N20", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N20.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N20)
            Me.dcCompC_N21 = New System.Data.DataColumn("CompC_N21", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N21.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N21)
            Me.dcCompC_N22 = New System.Data.DataColumn("CompC_N22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N22.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N22)
            Me.dcCompC_N23 = New System.Data.DataColumn("CompC_N23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N23.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N23)
            Me.dcCompC_N25 = New System.Data.DataColumn("CompC_N25", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N25.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N25)
            Me.dcCompC_N26 = New System.Data.DataColumn("CompC_N26", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N26.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N26)
            Me.dcCompC_N27 = New System.Data.DataColumn("CompC_N27", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N27.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N27)
            Me.dcCompC_N90 = New System.Data.DataColumn("CompC_N90", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N90.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N90)
            Me.dcCompC_N28 = New System.Data.DataColumn("CompC_N28", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N28.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N28)
            Me.dcCompC_N30 = New System.Data.DataColumn("CompC_N30", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N30.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N30)
            Me.dcCompC_N31 = New System.Data.DataColumn("CompC_N31", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N31.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N31)
            Me.dcCompC_N32 = New System.Data.DataColumn("CompC_N32", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N32.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N32)
            Me.dcCompC_N37 = New System.Data.DataColumn("CompC_N37", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N37.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N37)
            Me.dcCompC_N38 = New System.Data.DataColumn("CompC_N38", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N38.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N38)
            Me.dcCompC_N39 = New System.Data.DataColumn("CompC_N39", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N39.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N39)
            Me.dcCompC_N40 = New System.Data.DataColumn("CompC_N40", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N40.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N40)
            Me.dcCompC_N41 = New System.Data.DataColumn("CompC_N41", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N41.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N41)
            Me.dcCompC_N45 = New System.Data.DataColumn("CompC_N45", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N45.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N45)
            Me.dcCompC_N46 = New System.Data.DataColumn("CompC_N46", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N46.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N46)
            Me.dcCompC_N47 = New System.Data.DataColumn("CompC_N47", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N47.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N47)
            Me.dcCompC_N50 = New System.Data.DataColumn("CompC_N50", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N50.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N50)
            Me.dcCompC_N51 = New System.Data.DataColumn("CompC_N51", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N51.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N51)
            Me.dcCompC_N52 = New System.Data.DataColumn("CompC_N52", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N52.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N52)
            Me.dcCompC_N53 = New System.Data.DataColumn("CompC_N53", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N53.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N53)
            Me.dcCompC_N54 = New System.Data.DataColumn("CompC_N54", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N54.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N54)
            Me.dcCompC_N61 = New System.Data.DataColumn("CompC_N61", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N61.MaxLength = 1
            ' CompC_N61 follows CompC_N54, matching the gap in RichC_N.
            Me.Columns.Add(Me.dcCompC_N61)
            Me.dcCompC_N62 = New System.Data.DataColumn("CompC_N62", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N62.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N62)
            Me.dcCompC_N63 = New System.Data.DataColumn("CompC_N63", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N63.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N63)
            Me.dcCompC_N73 = New System.Data.DataColumn("CompC_N73", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N73.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N73)
            Me.dcCompC_N84 = New System.Data.DataColumn("CompC_N84", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N84.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N84)
            Me.dcCompC_N74 = New System.Data.DataColumn("CompC_N74", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N74.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N74)
            Me.dcCompC_N75 = New System.Data.DataColumn("CompC_N75", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N75.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N75)
            Me.dcCompC_N68 = New System.Data.DataColumn("CompC_N68", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N68.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N68)
            Me.dcCompC_N81 = New System.Data.DataColumn("CompC_N81", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N81.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N81)
            Me.dcCompC_N82 = New System.Data.DataColumn("CompC_N82", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N82.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N82)
            Me.dcCompC_N87 = New System.Data.DataColumn("CompC_N87", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N87.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N87)
            Me.dcCompC_N88 = New System.Data.DataColumn("CompC_N88", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N88.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N88)
            Me.dcCompC_N89 = New System.Data.DataColumn("CompC_N89", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N89.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N89)
            Me.dcCompC_N91 = New System.Data.DataColumn("CompC_N91", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N91.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N91)
            Me.dcCompC_N59 = New System.Data.DataColumn("CompC_N59", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N59.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N59)
            Me.dcCompC_N60 = New System.Data.DataColumn("CompC_N60", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N60.MaxLength = 1
            ' CompC_N60 closes the CompC_N block, and ErroC_N01 follows at once.
            Me.Columns.Add(Me.dcCompC_N60)
            ' The ErroC_N columns are Short and follow the RichC_N suffix order, without a filler
            ' slot.
            Me.dcErroC_N01 = New System.Data.DataColumn("ErroC_N01", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' ErroC_N01 is the first Short in the consolidated N blocks. All 57 ErroC_N columns
            ' here are Short, and ErroC_N01 lies 57 ordinals after CompC_N01.
            Me.Columns.Add(Me.dcErroC_N01)
            Me.dcErroC_N02 = New System.Data.DataColumn("ErroC_N02", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N02)
            Me.dcErroC_N03 = New System.Data.DataColumn("ErroC_N03", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N03)
            Me.dcErroC_N04 = New System.Data.DataColumn("ErroC_N04", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N04)
            Me.dcErroC_N06 = New System.Data.DataColumn("ErroC_N06", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N06)
            Me.dcErroC_N05 = New System.Data.DataColumn("ErroC_N05", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N05)
            Me.dcErroC_N07 = New System.Data.DataColumn("ErroC_N07", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N07)
            Me.dcErroC_N08 = New System.Data.DataColumn("ErroC_N08", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N08)
            Me.dcErroC_N09 = New System.Data.DataColumn("ErroC_N09", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N09)
            Me.dcErroC_N10 = New System.Data.DataColumn("ErroC_N10", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N10)
            Me.dcErroC_N11 = New System.Data.DataColumn("ErroC_N11", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N11)
            Me.dcErroC_N12 = New System.Data.DataColumn("ErroC_N12", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N12)
            Me.dcErroC_N13 = New System.Data.DataColumn("ErroC_N13", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N13)
            Me.dcErroC_N16 = New System.Data.DataColumn("ErroC_N16", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N16)
            Me.dcErroC_N18 = New System.Data.DataColumn("ErroC_N18", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N18)
            Me.dcErroC_N85 = New System.Data.DataColumn("ErroC_N85", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N85)
            Me.dcErroC_N20 = New System.Data.DataColumn("ErroC_N20", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N20)
            Me.dcErroC_N21 = New System.Data.DataColumn("ErroC_N21", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N21)
            Me.dcErroC_N22 = New System.Data.DataColumn("ErroC_N22", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N22)
            Me.dcErroC_N23 = New System.Data.DataColumn("ErroC_N23", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N23)
            Me.dcErroC_N25 = New System.Data.DataColumn("ErroC_N25", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N25)
            Me.dcErroC_N26 = New System.Data.DataColumn("ErroC_N26", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N26)
            Me.dcErroC_N27 = New System.Data.DataColumn("ErroC_N27", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N27)
            Me.dcErroC_N90 = New System.Data.DataColumn("ErroC_N90", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N90)
            Me.dcErroC_N28 = New System.Data.DataColumn("ErroC_N28", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N28)
            Me.dcErroC_N30 = New System.Data.DataColumn("ErroC_N30", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N30)
            Me.dcErroC_N31 = New System.Data.DataColumn("ErroC_N31", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N31)
            Me.dcErroC_N32 = New System.Data.DataColumn("ErroC_N32", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N32)
            Me.dcErroC_N37 = New System.Data.DataColumn("ErroC_N37", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N37)
            Me.dcErroC_N38 = New System.Data.DataColumn("ErroC_N38", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N38)
            Me.dcErroC_N39 = New System.Data.DataColumn("ErroC_N39", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N39)
            Me.dcErroC_N40 = New System.Data.DataColumn("ErroC_N40", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N40)
            Me.dcErroC_N41 = New System.Data.DataColumn("ErroC_N41", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N41)
            Me.dcErroC_N45 = New System.Data.DataColumn("ErroC_N45", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N45)
            Me.dcErroC_N46 = New System.Data.DataColumn("ErroC_N46", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N46)
            Me.dcErroC_N47 = New System.Data.DataColumn("ErroC_N47", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N47)
            Me.dcErroC_N50 = New System.Data.DataColumn("ErroC_N50", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N50)
            Me.dcErroC_N51 = New System.Data.DataColumn("ErroC_N51", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N51)
            Me.dcErroC_N52 = New System.Data.DataColumn("ErroC_N52", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N52)
            Me.dcErroC_N53 = New System.Data.DataColumn("ErroC_N53", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N53)
            Me.dcErroC_N54 = New System.Data.DataColumn("ErroC_N54", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N54)
            Me.dcErroC_N61 = New System.Data.DataColumn("ErroC_N61", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N61)
            Me.dcErroC_N62 = New System.Data.DataColumn("ErroC_N62", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N62)
            Me.dcErroC_N63 = New System.Data.DataColumn("ErroC_N63", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N63)
            Me.dcErroC_N73 = New System.Data.DataColumn("ErroC_N73", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N73)
            Me.dcErroC_N84 = New System.Data.DataColumn("ErroC_N84", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N84)
            Me.dcErroC_N74 = New System.Data.DataColumn("ErroC_N74", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N74)
            Me.dcErroC_N75 = New System.Data.DataColumn("ErroC_N75", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N75)
            Me.dcErroC_N68 = New System.Data.DataColumn("ErroC_N68", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N68)
            Me.dcErroC_N81 = New System.Data.DataColumn("ErroC_N81", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N81)
            Me.dcErroC_N82 = New System.Data.DataColumn("ErroC_N82", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N82)
            Me.dcErroC_N87 = New System.Data.DataColumn("ErroC_N87", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N87)
            Me.dcErroC_N88 = New System.Data.DataColumn("ErroC_N88", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N88)
            Me.dcErroC_N89 = New System.Data.DataColumn("ErroC_N89", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N89)
            Me.dcErroC_N91 = New System.Data.DataColumn("ErroC_N91", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N91)
            Me.dcErroC_N59 = New System.Data.DataColumn("ErroC_N59", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_N59)
            Me.dcErroC_N60 = New System.Data.DataColumn("ErroC_N60", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' ErroC_N60 ends the ErroC_N block. BilC_N03 follows, and with it the type changes
            ' back to one-character text.
            Me.Columns.Add(Me.dcErroC_N60)
            ' BilC_N covers only a subset of the consolidated suffixes. A BilC_ name for any other
            ' suffix is not in this table.
            Me.dcBilC_N03 = New System.Data.DataColumn("BilC_N03", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N03.MaxLength = 1
            ' BilC_N has 19 columns, all one-character text, in the RichC_N order from N03 to N53.
            ' It has no filler and no counterpart for Bil_N98, Bil_N14, Bil_N15 or Bil_N65.
            Me.Columns.Add(Me.dcBilC_N03)
            Me.dcBilC_N06 = New System.Data.DataColumn("BilC_N06", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N06.MaxLength = 1
            Me.Columns.Add(Me.dcBilC_N06)
            Me.dcBilC_N08 = New System.Data.DataColumn("BilC_N08", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N08.MaxLength = 1
            Me.Columns.Add(Me.dcBilC_N08)
            Me.dcBilC_N12 = New System.Data.DataColumn("BilC_N12", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N12.MaxLength = 1
            Me.Columns.Add(Me.dcBilC_N12)
            Me.dcBilC_N13 = New System.Data.DataColumn("BilC_N13", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N13.MaxLength = 1
            Me.Columns.Add(Me.dcBilC_N13)
            Me.dcBilC_N16 = New System.Data.DataColumn("BilC_N16", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N16.MaxLength = 1
            Me.Columns.Add(Me.dcBilC_N16)
            Me.dcBilC_N20 = New System.Data.DataColumn("BilC_N20", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N20.MaxLength = 1
            Me.Columns.Add(Me.dcBilC_N20)
            Me.dcBilC_N22 = New System.Data.DataColumn("BilC_N22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N22.MaxLength = 1
            Me.Columns.Add(Me.dcBilC_N22)
            Me.dcBilC_N23 = New System.Data.DataColumn("BilC_N23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N23.MaxLength = 1
            Me.Columns.Add(Me.dcBilC_N23)
            Me.dcBilC_N26 = New System.Data.DataColumn("BilC_N26", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N26.MaxLength = 1
            Me.Columns.Add(Me.dcBilC_N26)
            Me.dcBilC_N27 = New System.Data.DataColumn("BilC_N27", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N27.MaxLength = 1
            Me.Columns.Add(Me.dcBilC_N27)
            Me.dcBilC_N28 = New System.Data.DataColumn("BilC_N28", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N28.MaxLength = 1
            Me.Columns.Add(Me.dcBilC_N28)
            Me.dcBilC_N37 = New System.Data.DataColumn("BilC_N37", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N37.MaxLength = 1
            Me.Columns.Add(Me.dcBilC_N37)
            Me.dcBilC_N38 = New System.Data.DataColumn("BilC_N38", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N38.MaxLength = 1
            Me.Columns.Add(Me.dcBilC_N38)
            Me.dcBilC_N40 = New System.Data.DataColumn("BilC_N40", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N40.MaxLength = 1
            Me.Columns.Add(Me.dcBilC_N40)
            Me.dcBilC_N41 = New System.Data.DataColumn("BilC_N41", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N41.MaxLength = 1
            Me.Columns.Add(Me.dcBilC_N41)
            Me.dcBilC_N46 = New System.Data.DataColumn("BilC_N46", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N46.MaxLength = 1
            Me.Columns.Add(Me.dcBilC_N46)
            Me.dcBilC_N52 = New System.Data.DataColumn("BilC_N52", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N52.MaxLength = 1
            Me.Columns.Add(Me.dcBilC_N52)
            Me.dcBilC_N53 = New System.Data.DataColumn("BilC_N53", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilC_N53.MaxLength = 1
            ' BilC_N53 ends the BilC_N block. The few columns that follow are unrelated single
            ' Short values.
            Me.Columns.Add(Me.dcBilC_N53)
            Me.dcMessaggiCons = New System.Data.DataColumn("MessaggiCons", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' MessaggiCons comes after the BilC_N block, not next to Messaggi. The two pair by
            ' name, not by position.
            Me.Columns.Add(Me.dcMessaggiCons)
            Me.dcMetodoRendicontoCon = New System.Data.DataColumn("MetodoRendicontoCon", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' MetodoRendicontoCon is a Short like MetodoRendiconto, so a value copies between them
            ' without conversion. The pair lies far apart in ordinal order.
            Me.Columns.Add(Me.dcMetodoRendicontoCon)
            Me.dcErro_661 = New System.Data.DataColumn("Erro_661", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Erro_661 has neither N nor B in its suffix, and no Rich_661 or Comp_661 column
            ' exists. It is a single Short standing alone.
            Me.Columns.Add(Me.dcErro_661)
            ' Erro_B01 to Erro_B20 are Short and added in numeric order, unlike the Rich_B and
            ' Comp_B blocks.
            Me.dcErro_B01 = New System.Data.DataColumn("Erro_B01", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Erro_B01 and the 19 columns after it follow plain numeric order. So the third Erro_B
            ' column is Erro_B03, while the third Rich_B column is Rich_B16.
            Me.Columns.Add(Me.dcErro_B01)
            Me.dcErro_B02 = New System.Data.DataColumn("Erro_B02", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B02)
            Me.dcErro_B03 = New System.Data.DataColumn("Erro_B03", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B03)
            Me.dcErro_B04 = New System.Data.DataColumn("Erro_B04", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B04)
            Me.dcErro_B05 = New System.Data.DataColumn("Erro_B05", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B05)
            Me.dcErro_B06 = New System.Data.DataColumn("Erro_B06", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B06)
            Me.dcErro_B07 = New System.Data.DataColumn("Erro_B07", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B07)
            Me.dcErro_B08 = New System.Data.DataColumn("Erro_B08", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B08)
            Me.dcErro_B09 = New System.Data.DataColumn("Erro_B09", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B09)
            Me.dcErro_B10 = New System.Data.DataColumn("Erro_B10", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B10)
            Me.dcErro_B11 = New System.Data.DataColumn("Erro_B11", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B11)
            Me.dcErro_B12 = New System.Data.DataColumn("Erro_B12", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B12)
            Me.dcErro_B13 = New System.Data.DataColumn("Erro_B13", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B13)
            Me.dcErro_B14 = New System.Data.DataColumn("Erro_B14", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B14)
            Me.dcErro_B15 = New System.Data.DataColumn("Erro_B15", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B15)
            Me.dcErro_B16 = New System.Data.DataColumn("Erro_B16", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B16)
            Me.dcErro_B17 = New System.Data.DataColumn("Erro_B17", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B17)
            Me.dcErro_B18 = New System.Data.DataColumn("Erro_B18", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B18)
            Me.dcErro_B19 = New System.Data.DataColumn("Erro_B19", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_B19)
            Me.dcErro_B20 = New System.Data.DataColumn("Erro_B20", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Erro_B20 ends the first Erro_B run. Erro_B21 to Erro_B25 come later and are
            ' one-character text, not Short.
            Me.Columns.Add(Me.dcErro_B20)
            ' ErroC_B01 to ErroC_B20 are Short and in numeric order, so they do not line up by
            ' position with RichC_B or CompC_B.
            Me.dcErroC_B01 = New System.Data.DataColumn("ErroC_B01", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' ErroC_B01 to ErroC_B20 follow Erro_B20 as 20 consecutive Short columns. ErroC_B01 is
            ' therefore 20 ordinals after Erro_B01.
            Me.Columns.Add(Me.dcErroC_B01)
            Me.dcErroC_B02 = New System.Data.DataColumn("ErroC_B02", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B02)
            Me.dcErroC_B03 = New System.Data.DataColumn("ErroC_B03", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B03)
            Me.dcErroC_B04 = New System.Data.DataColumn("ErroC_B04", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B04)
            Me.dcErroC_B05 = New System.Data.DataColumn("ErroC_B05", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B05)
            Me.dcErroC_B06 = New System.Data.DataColumn("ErroC_B06", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B06)
            Me.dcErroC_B07 = New System.Data.DataColumn("ErroC_B07", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B07)
            Me.dcErroC_B08 = New System.Data.DataColumn("ErroC_B08", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B08)
            Me.dcErroC_B09 = New System.Data.DataColumn("ErroC_B09", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B09)
            Me.dcErroC_B10 = New System.Data.DataColumn("ErroC_B10", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B10)
            Me.dcErroC_B11 = New System.Data.DataColumn("ErroC_B11", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B11)
            Me.dcErroC_B12 = New System.Data.DataColumn("ErroC_B12", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B12)
            Me.dcErroC_B13 = New System.Data.DataColumn("ErroC_B13", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B13)
            Me.dcErroC_B14 = New System.Data.DataColumn("ErroC_B14", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B14)
            Me.dcErroC_B15 = New System.Data.DataColumn("ErroC_B15", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B15)
            Me.dcErroC_B16 = New System.Data.DataColumn("ErroC_B16", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B16)
            Me.dcErroC_B17 = New System.Data.DataColumn("ErroC_B17", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B17)
            Me.dcErroC_B18 = New System.Data.DataColumn("ErroC_B18", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B18)
            Me.dcErroC_B19 = New System.Data.DataColumn("ErroC_B19", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B19)
            Me.dcErroC_B20 = New System.Data.DataColumn("ErroC_B20", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' ErroC_B20 closes the consolidated Erro_B run, and NonGeneraProCEE follows.
            Me.Columns.Add(Me.dcErroC_B20)
            ' NonGeneraProCEE is a Short, while VisualizzaProCEE, added later, is a one-character
            ' string. The two cannot be assigned the same kind of value.
            Me.dcNonGeneraProCEE = New System.Data.DataColumn("NonGeneraProCEE", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNonGeneraProCEE)
            ' The RichC_N72, CompC_N72 and ErroC_N72 columns sit apart from their blocks. Ordinal
            ' arithmetic from a block's first column never reaches them.
            Me.dcRichC_N72 = New System.Data.DataColumn("RichC_N72", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N72.MaxLength = 1
            ' RichC_N72, CompC_N72 and ErroC_N72 are added as a consecutive group of three.
            ' RichC_N19, CompC_N19 and ErroC_N19 follow as a second group, three ordinals later.
            Me.Columns.Add(Me.dcRichC_N72)
            Me.dcCompC_N72 = New System.Data.DataColumn("CompC_N72", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N72.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N72)
            Me.dcErroC_N72 = New System.Data.DataColumn("ErroC_N72", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' ErroC_N72 is a Short, like the rest of ErroC_N, even though it is added outside that
            ' block.
            Me.Columns.Add(Me.dcErroC_N72)
            Me.dcRichC_N19 = New System.Data.DataColumn("RichC_N19", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_N19.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_N19)
            Me.dcCompC_N19 = New System.Data.DataColumn("CompC_N19", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_N19.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_N19)
            Me.dcErroC_N19 = New System.Data.DataColumn("ErroC_N19", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' ErroC_N19 is a Short, and TrasTracontSitCont follows it. This ends the late
            ' consolidated N additions.
            Me.Columns.Add(Me.dcErroC_N19)
            Me.dcTrasTracontSitCont = New System.Data.DataColumn("TrasTracontSitCont", GetType(String), Nothing, System.Data.MappingType.Element)
            ' TrasTracontSitCont is one character wide and has no twin. Its name contains
            ' TrasTracont but it is a separate column.
            Me.dcTrasTracontSitCont.MaxLength = 1
            Me.Columns.Add(Me.dcTrasTracontSitCont)
            ' Suffix N29 gets a Rich, Comp, Bil and Erro column together here, outside the main
            ' blocks.
            Me.dcRich_N29 = New System.Data.DataColumn("Rich_N29", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N29.MaxLength = 1
            ' The N29 group has four columns: Rich, Comp, Bil and Erro. Rich_N48 is therefore four
            ' ordinals after Rich_N29. The later groups for N48, N49, N71, N99 and NA1 to NA4 have
            ' three members each and no Bil column.
            Me.Columns.Add(Me.dcRich_N29)
            Me.dcComp_N29 = New System.Data.DataColumn("Comp_N29", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N29.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N29)
            Me.dcBil_N29 = New System.Data.DataColumn("Bil_N29", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBil_N29.MaxLength = 1
            Me.Columns.Add(Me.dcBil_N29)
            Me.dcErro_N29 = New System.Data.DataColumn("Erro_N29", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Erro_N29 is a Short like the other Erro_N columns, so it accepts whole numbers only.
            Me.Columns.Add(Me.dcErro_N29)
            Me.dcRich_N48 = New System.Data.DataColumn("Rich_N48", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N48.MaxLength = 1
            ' Rich_N48 opens a three-column group. Rich_N49 follows three ordinals later, after
            ' Comp_N48 and Erro_N48.
            Me.Columns.Add(Me.dcRich_N48)
            Me.dcComp_N48 = New System.Data.DataColumn("Comp_N48", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N48.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N48)
            Me.dcErro_N48 = New System.Data.DataColumn("Erro_N48", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N48)
            Me.dcRich_N49 = New System.Data.DataColumn("Rich_N49", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N49.MaxLength = 1
            Me.Columns.Add(Me.dcRich_N49)
            Me.dcComp_N49 = New System.Data.DataColumn("Comp_N49", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N49.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N49)
            Me.dcErro_N49 = New System.Data.DataColumn("Erro_N49", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N49)
            Me.dcRich_N71 = New System.Data.DataColumn("Rich_N71", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N71.MaxLength = 1
            ' Rich_N71 belongs to its own three-column group. It sits far from Rich_N70 and
            ' Rich_N72, which are in the main block.
            Me.Columns.Add(Me.dcRich_N71)
            Me.dcComp_N71 = New System.Data.DataColumn("Comp_N71", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N71.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N71)
            Me.dcErro_N71 = New System.Data.DataColumn("Erro_N71", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N71)
            Me.dcRich_N99 = New System.Data.DataColumn("Rich_N99", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_N99.MaxLength = 1
            ' Rich_N99 opens the last numeric-suffix group. Erro_N99 is a Short like the rest of
            ' Erro_N.
            Me.Columns.Add(Me.dcRich_N99)
            Me.dcComp_N99 = New System.Data.DataColumn("Comp_N99", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_N99.MaxLength = 1
            Me.Columns.Add(Me.dcComp_N99)
            Me.dcErro_N99 = New System.Data.DataColumn("Erro_N99", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_N99)
            ' The NA1 to NA5 suffixes contain a letter. A loop that formats numbers 1 to 99 into
            ' suffixes never produces these names.
            Me.dcRich_NA1 = New System.Data.DataColumn("Rich_NA1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_NA1.MaxLength = 1
            Me.Columns.Add(Me.dcRich_NA1)
            Me.dcComp_NA1 = New System.Data.DataColumn("Comp_NA1", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_NA1.MaxLength = 1
            Me.Columns.Add(Me.dcComp_NA1)
            Me.dcErro_NA1 = New System.Data.DataColumn("Erro_NA1", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_NA1)
            Me.dcRich_NA2 = New System.Data.DataColumn("Rich_NA2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_NA2.MaxLength = 1
            Me.Columns.Add(Me.dcRich_NA2)
            Me.dcComp_NA2 = New System.Data.DataColumn("Comp_NA2", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_NA2.MaxLength = 1
            Me.Columns.Add(Me.dcComp_NA2)
            Me.dcErro_NA2 = New System.Data.DataColumn("Erro_NA2", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_NA2)
            Me.dcRich_NA3 = New System.Data.DataColumn("Rich_NA3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_NA3.MaxLength = 1
            Me.Columns.Add(Me.dcRich_NA3)
            Me.dcComp_NA3 = New System.Data.DataColumn("Comp_NA3", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_NA3.MaxLength = 1
            Me.Columns.Add(Me.dcComp_NA3)
            Me.dcErro_NA3 = New System.Data.DataColumn("Erro_NA3", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_NA3)
            Me.dcRich_NA4 = New System.Data.DataColumn("Rich_NA4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_NA4.MaxLength = 1
            ' NA4 closes this run of letter suffixes. NA5 is added further down, after the All_C
            ' columns and AssProfEseguita, so the NA groups are not contiguous.
            Me.Columns.Add(Me.dcRich_NA4)
            Me.dcComp_NA4 = New System.Data.DataColumn("Comp_NA4", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_NA4.MaxLength = 1
            Me.Columns.Add(Me.dcComp_NA4)
            Me.dcErro_NA4 = New System.Data.DataColumn("Erro_NA4", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_NA4)
            ' Erro_B21 to Erro_B25 are one-character strings, not Short like Erro_B01 to Erro_B20
            ' and Erro_B27. A value read from them comes back as a String, and a two-digit code
            ' such as 10 exceeds their MaxLength.
            Me.dcRich_B21 = New System.Data.DataColumn("Rich_B21", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Rich_B21, Comp_B21 and Erro_B21 come as a group of three, and each suffix up to B25
            ' adds its own group. Rich_B22 is therefore three ordinals after Rich_B21.
            Me.dcRich_B21.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B21)
            Me.dcComp_B21 = New System.Data.DataColumn("Comp_B21", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B21.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B21)
            Me.dcErro_B21 = New System.Data.DataColumn("Erro_B21", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcErro_B21.MaxLength = 1
            ' Erro_B21 is text, so reading it back gives a String. Code that treats every Erro_B
            ' value as a Short must convert it, and a CShort of DBNull or of a non-digit raises an
            ' exception.
            Me.Columns.Add(Me.dcErro_B21)
            Me.dcRich_B22 = New System.Data.DataColumn("Rich_B22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B22.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B22)
            Me.dcComp_B22 = New System.Data.DataColumn("Comp_B22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B22.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B22)
            Me.dcErro_B22 = New System.Data.DataColumn("Erro_B22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcErro_B22.MaxLength = 1
            Me.Columns.Add(Me.dcErro_B22)
            Me.dcRich_B23 = New System.Data.DataColumn("Rich_B23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B23.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B23)
            Me.dcComp_B23 = New System.Data.DataColumn("Comp_B23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B23.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B23)
            Me.dcErro_B23 = New System.Data.DataColumn("Erro_B23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcErro_B23.MaxLength = 1
            Me.Columns.Add(Me.dcErro_B23)
            Me.dcRich_B24 = New System.Data.DataColumn("Rich_B24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B24.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B24)
            Me.dcComp_B24 = New System.Data.DataColumn("Comp_B24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B24.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B24)
            Me.dcErro_B24 = New System.Data.DataColumn("Erro_B24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcErro_B24.MaxLength = 1
            Me.Columns.Add(Me.dcErro_B24)
            Me.dcRich_B25 = New System.Data.DataColumn("Rich_B25", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B25.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B25)
            Me.dcComp_B25 = New System.Data.DataColumn("Comp_B25", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B25.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B25)
            Me.dcErro_B25 = New System.Data.DataColumn("Erro_B25", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcErro_B25.MaxLength = 1
            ' Erro_B25 closes the plain B21 to B25 groups. The consolidated groups start at the
            ' next ordinal.
            Me.Columns.Add(Me.dcErro_B25)
            ' ErroC_B21 to ErroC_B25 are likewise one-character strings, while ErroC_B27 is a
            ' Short.
            Me.dcRichC_B21 = New System.Data.DataColumn("RichC_B21", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B21.MaxLength = 1
            ' The consolidated groups for B21 to B25 follow in the same Rich, Comp, Erro pattern.
            ' They begin 15 ordinals after Rich_B21, five suffixes of three columns each.
            Me.Columns.Add(Me.dcRichC_B21)
            Me.dcCompC_B21 = New System.Data.DataColumn("CompC_B21", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B21.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B21)
            Me.dcErroC_B21 = New System.Data.DataColumn("ErroC_B21", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcErroC_B21.MaxLength = 1
            ' ErroC_B21 is one-character text like Erro_B21. Both differ in type from the Short
            ' columns ErroC_B01 to ErroC_B20.
            Me.Columns.Add(Me.dcErroC_B21)
            Me.dcRichC_B22 = New System.Data.DataColumn("RichC_B22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B22.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B22)
            Me.dcCompC_B22 = New System.Data.DataColumn("CompC_B22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B22.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B22)
            Me.dcErroC_B22 = New System.Data.DataColumn("ErroC_B22", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcErroC_B22.MaxLength = 1
            Me.Columns.Add(Me.dcErroC_B22)
            Me.dcRichC_B23 = New System.Data.DataColumn("RichC_B23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B23.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B23)
            Me.dcCompC_B23 = New System.Data.DataColumn("CompC_B23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B23.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B23)
            Me.dcErroC_B23 = New System.Data.DataColumn("ErroC_B23", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcErroC_B23.MaxLength = 1
            Me.Columns.Add(Me.dcErroC_B23)
            Me.dcRichC_B24 = New System.Data.DataColumn("RichC_B24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B24.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B24)
            Me.dcCompC_B24 = New System.Data.DataColumn("CompC_B24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B24.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B24)
            Me.dcErroC_B24 = New System.Data.DataColumn("ErroC_B24", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcErroC_B24.MaxLength = 1
            Me.Columns.Add(Me.dcErroC_B24)
            Me.dcRichC_B25 = New System.Data.DataColumn("RichC_B25", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B25.MaxLength = 1
            Me.Columns.Add(Me.dcRichC_B25)
            Me.dcCompC_B25 = New System.Data.DataColumn("CompC_B25", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B25.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B25)
            Me.dcErroC_B25 = New System.Data.DataColumn("ErroC_B25", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcErroC_B25.MaxLength = 1
            ' ErroC_B25 ends the consolidated B21 to B25 groups, and BilancioMic follows.
            Me.Columns.Add(Me.dcErroC_B25)
            ' BilancioMic has the same 12-character width as BilancioOrd, BilancioAbb and
            ' BilancioCons.
            Me.dcBilancioMic = New System.Data.DataColumn("BilancioMic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcBilancioMic.MaxLength = 12
            Me.Columns.Add(Me.dcBilancioMic)
            Me.dcGeneraSitContabile = New System.Data.DataColumn("GeneraSitContabile", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcGeneraSitContabile.MaxLength = 1
            ' GeneraSitContabile is a one-character flag with no twin. A new row holds DBNull here
            ' until it is written.
            Me.Columns.Add(Me.dcGeneraSitContabile)
            Me.dcRipCEE = New System.Data.DataColumn("RipCEE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRipCEE.MaxLength = 1
            ' RipCEE and RipCons are adjacent one-character flags. Each can hold only DBNull, an
            ' empty string or one character.
            Me.Columns.Add(Me.dcRipCEE)
            Me.dcRipCons = New System.Data.DataColumn("RipCons", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRipCons.MaxLength = 1
            Me.Columns.Add(Me.dcRipCons)
            Me.dcCodiceProfiloCons = New System.Data.DataColumn("CodiceProfiloCons", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodiceProfiloCons.MaxLength = 5
            ' CodiceProfiloCons lies far from CodiceProfilo in ordinal order. A positional copy
            ' between them needs both ordinals looked up by name.
            Me.Columns.Add(Me.dcCodiceProfiloCons)
            ' ScaricaRend is a Short, like ScaricaDettaglio.
            Me.dcScaricaRend = New System.Data.DataColumn("ScaricaRend", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcScaricaRend)
            Me.dcVisualizzaProCEE = New System.Data.DataColumn("VisualizzaProCEE", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVisualizzaProCEE.MaxLength = 1
            ' VisualizzaProCEE is one-character text. NonGeneraProCEE, which shares the ProCEE
            ' ending, is a Short, so the same value cannot always be written to both.
            Me.Columns.Add(Me.dcVisualizzaProCEE)
            Me.dcComp_B26 = New System.Data.DataColumn("Comp_B26", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B26.MaxLength = 1
            ' Comp_B26 and CompC_B26 are the only B26 columns. No Rich_B26, RichC_B26, Erro_B26 or
            ' ErroC_B26 exists, so code running B21 to B27 across all six prefixes must skip the
            ' missing names.
            Me.Columns.Add(Me.dcComp_B26)
            Me.dcCompC_B26 = New System.Data.DataColumn("CompC_B26", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B26.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B26)
            Me.dcVerbSindWGen = New System.Data.DataColumn("VerbSindWGen", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVerbSindWGen.MaxLength = 1
            ' VerbSindWGen and MailVerbSind form the plain pair for this stem, and DocVerbSind is
            ' defined near the end. None of the three has a Con version.
            Me.Columns.Add(Me.dcVerbSindWGen)
            Me.dcMailVerbSind = New System.Data.DataColumn("MailVerbSind", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMailVerbSind.MaxLength = 1
            Me.Columns.Add(Me.dcMailVerbSind)
            Me.dcTipoDoc19 = New System.Data.DataColumn("TipoDoc19", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoDoc19.MaxLength = 12
            ' TipoDoc19 is 12 characters wide like the other TipoDoc columns. It sits far from
            ' them, after MailVerbSind.
            Me.Columns.Add(Me.dcTipoDoc19)
            ' Var_DataAll, Var_OraAll and Var_SiglaOpAll, and the _C trio after them, keep the 8,
            ' 6 and 10 widths used by the other Var_ groups.
            Me.dcVar_DataAll = New System.Data.DataColumn("Var_DataAll", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataAll.MaxLength = 8
            ' Var_DataAll opens a trio with 8, 6 and 10 widths. The _C trio after it takes the
            ' next three ordinals, so Var_DataAll's ordinal plus three is Var_DataAll_C.
            Me.Columns.Add(Me.dcVar_DataAll)
            Me.dcVar_OraAll = New System.Data.DataColumn("Var_OraAll", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraAll.MaxLength = 6
            Me.Columns.Add(Me.dcVar_OraAll)
            Me.dcVar_SiglaOpAll = New System.Data.DataColumn("Var_SiglaOpAll", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_SiglaOpAll.MaxLength = 10
            Me.Columns.Add(Me.dcVar_SiglaOpAll)
            Me.dcVar_DataAll_C = New System.Data.DataColumn("Var_DataAll_C", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataAll_C.MaxLength = 8
            ' The _C suffix is another twin style, distinct from Con, Cons and _Cons.
            ' Var_DataAll_C pairs with Var_DataAll only through this naming.
            Me.Columns.Add(Me.dcVar_DataAll_C)
            Me.dcVar_OraAll_C = New System.Data.DataColumn("Var_OraAll_C", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraAll_C.MaxLength = 6
            Me.Columns.Add(Me.dcVar_OraAll_C)
            Me.dcVar_SiglaOpAll_C = New System.Data.DataColumn("Var_SiglaOpAll_C", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_SiglaOpAll_C.MaxLength = 10
            Me.Columns.Add(Me.dcVar_SiglaOpAll_C)
            Me.dcAssProfEseguita = New System.Data.DataColumn("AssProfEseguita", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAssProfEseguita.MaxLength = 1
            ' AssProfEseguita is one character wide and has no twin. It separates the All_C trio
            ' from the NA5 group.
            Me.Columns.Add(Me.dcAssProfEseguita)
            ' Suffix NA5 gets bridator Rich, Comp and Erro columns here. Erro_NA5 is a Short, like the
            ' other NA suffixes.
            Me.dcRich_NA5 = New System.Data.DataColumn("Rich_NA5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_NA5.MaxLength = 1
            ' Rich_NA5 begins the last letter-suffix group, far from NA1 to NA4. A lookup by name
            ' reaches it, but a count from Rich_NA1 does not.
            Me.Columns.Add(Me.dcRich_NA5)
            Me.dcComp_NA5 = New System.Data.DataColumn("Comp_NA5", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_NA5.MaxLength = 1
            Me.Columns.Add(Me.dcComp_NA5)
            Me.dcErro_NA5 = New System.Data.DataColumn("Erro_NA5", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_NA5)
            Me.dcCreazioneTEBENI = New System.Data.DataColumn("CreazioneTEBENI", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCreazioneTEBENI.MaxLength = 1
            ' CreazioneTEBENI has no Con twin and no Mail or Doc column with the same stem.
            Me.Columns.Add(Me.dcCreazioneTEBENI)
            Me.dcXBRLUtPerdZero = New System.Data.DataColumn("XBRLUtPerdZero", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcXBRLUtPerdZero.MaxLength = 1
            ' XBRLUtPerdZero is one character wide, so a numeric 0 assigned to it is stored as the
            ' text "0".
            Me.Columns.Add(Me.dcXBRLUtPerdZero)
            Me.dcExpCrisiImp = New System.Data.DataColumn("ExpCrisiImp", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcExpCrisiImp.MaxLength = 1
            ' ExpCrisiImp is a one-character flag with no twin. A new row holds DBNull here until
            ' it is written.
            Me.Columns.Add(Me.dcExpCrisiImp)
            ' For suffix B27 the Erro columns are Short again, unlike B21 to B25.
            Me.dcRichC_B27 = New System.Data.DataColumn("RichC_B27", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRichC_B27.MaxLength = 1
            ' For B27 the consolidated group comes first: RichC_B27, CompC_B27, ErroC_B27, then
            ' Rich_B27, Comp_B27, Erro_B27. For B21 to B25 the plain groups came first.
            Me.Columns.Add(Me.dcRichC_B27)
            Me.dcCompC_B27 = New System.Data.DataColumn("CompC_B27", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCompC_B27.MaxLength = 1
            Me.Columns.Add(Me.dcCompC_B27)
            Me.dcErroC_B27 = New System.Data.DataColumn("ErroC_B27", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErroC_B27)
            Me.dcRich_B27 = New System.Data.DataColumn("Rich_B27", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRich_B27.MaxLength = 1
            Me.Columns.Add(Me.dcRich_B27)
            Me.dcComp_B27 = New System.Data.DataColumn("Comp_B27", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcComp_B27.MaxLength = 1
            Me.Columns.Add(Me.dcComp_B27)
            Me.dcErro_B27 = New System.Data.DataColumn("Erro_B27", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Erro_B27 is a Short, so it matches Erro_B01 to Erro_B20 in type but not Erro_B21 to
            ' Erro_B25.
            Me.Columns.Add(Me.dcErro_B27)
            Me.dcRendFinWGenCon = New System.Data.DataColumn("RendFinWGenCon", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRendFinWGenCon.MaxLength = 1
            ' RendFinWGenCon exists only in its Con form. RendFinWGen is not a column in this
            ' table.
            Me.Columns.Add(Me.dcRendFinWGenCon)
            ' BilConsMan is a Short. Bridator Var_ columns that follow use the same 8, 6 and 10 widths
            ' as the other Var_ groups.
            Me.dcBilConsMan = New System.Data.DataColumn("BilConsMan", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcBilConsMan)
            Me.dcVar_DataBilMan = New System.Data.DataColumn("Var_DataBilMan", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_DataBilMan.MaxLength = 8
            Me.Columns.Add(Me.dcVar_DataBilMan)
            Me.dcVar_OraBilMan = New System.Data.DataColumn("Var_OraBilMan", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_OraBilMan.MaxLength = 6
            Me.Columns.Add(Me.dcVar_OraBilMan)
            Me.dcVar_SiglaOpBilMan = New System.Data.DataColumn("Var_SiglaOpBilMan", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcVar_SiglaOpBilMan.MaxLength = 10
            Me.Columns.Add(Me.dcVar_SiglaOpBilMan)
            ' Erro_C03 and Erro_C14 are Short.
            Me.dcErro_C03 = New System.Data.DataColumn("Erro_C03", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErro_C03)
            Me.dcErro_C14 = New System.Data.DataColumn("Erro_C14", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' Erro_C03 and Erro_C14 are the only Erro columns with a C in the suffix. No Rich_C or
            ' Comp_C columns go with them.
            Me.Columns.Add(Me.dcErro_C14)
            ' Sys_NumArc is the second half of the primary key declared at the end. No AllowDBNull
            ' line appears here, yet the column becomes non-nullable once that constraint is
            ' added. It holds text of up to 19 characters, so sorting and equality are string
            ' comparisons, not numeric ones: "10" sorts before "9".
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The decimal text of a non-negative Long, at most 19 digits, fits exactly. A negative
            ' Long written with its minus sign can need 20 characters and is then refused.
            Me.dcSys_NumArc.MaxLength = 19
            ' Sys_NumArc is added before Sys_Identity and Sys_NumDic, so in ItemArray the second
            ' key column comes ahead of the two system integers. It is far from ChiavePadre, the
            ' other key column.
            Me.Columns.Add(Me.dcSys_NumArc)
            ' The DataTable fills Sys_Identity itself. With seed 1 and step 1, the first row added
            ' to an empty table gets 1, the second 2, the third 3. These numbers are generated in
            ' memory by this table alone, and nothing here ties them to a value assigned by a
            ' database. The column is outside the unique constraint at the end, so the table does
            ' not reject two rows that hold the same Sys_Identity. AllowDBNull False costs nothing
            ' for new rows, since the generated value fills the column, but an explicit DBNull
            ' written into it is refused.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity is a 32-bit Integer, so no value above 2,147,483,647 can be stored in
            ' it. The counter is bounded by that limit as well.
            Me.dcSys_Identity.AllowDBNull = false
            ' AutoIncrement makes NewRow fill the column from an internal counter. The seed and
            ' step lines after it set where the counter starts and how far it moves.
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            ' A step of 1 gives consecutive new rows numbers that differ by one. After rows 1, 2
            ' and 3, the next NewRow gets 4 even if row 2 has been deleted, because the counter
            ' does not reuse numbers.
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic has AllowDBNull False and no default value, so every row must be given a
            ' value before Rows.Add. A new row left untouched still holds DBNull here, and the add
            ' raises a NoNullAllowedException. Unlike Sys_Identity, nothing generates this value.
            ' It is not part of the key either, so many rows may share one Sys_NumDic.
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            ' Sys_NumDic is an Integer, so only whole numbers up to 2,147,483,647 fit. Text
            ' supplied for it must convert to such a number, or the assignment fails.
            Me.Columns.Add(Me.dcSys_NumDic)
            Me.dcTrasSitCont = New System.Data.DataColumn("TrasSitCont", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcTrasSitCont.MaxLength = 1
            ' TrasSitCont and TrasTracontSitCont are separate one-character columns despite the
            ' shared SitCont ending.
            Me.Columns.Add(Me.dcTrasSitCont)
            Me.dcRendComp283 = New System.Data.DataColumn("RendComp283", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRendComp283.MaxLength = 1
            ' RendComp283 and RendComp283Con are adjacent and pair through the Con suffix. The
            ' digits are part of the name and must be kept when building it.
            Me.Columns.Add(Me.dcRendComp283)
            Me.dcRendComp283Con = New System.Data.DataColumn("RendComp283Con", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRendComp283Con.MaxLength = 1
            Me.Columns.Add(Me.dcRendComp283Con)
            Me.dcConfIniAzCons = New System.Data.DataColumn("ConfIniAzCons", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcConfIniAzCons.MaxLength = 1
            ' ConfIniAzCons exists only with the Cons ending. No plain ConfIniAz column is
            ' defined.
            Me.Columns.Add(Me.dcConfIniAzCons)
            ' The Doc flags are single characters with no default. A new row holds DBNull in each
            ' until it is written.
            Me.dcDocIstanzaXBRL = New System.Data.DataColumn("DocIstanzaXBRL", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDocIstanzaXBRL.MaxLength = 1
            ' DocIstanzaXBRL opens the Doc flags, while MailIstanzaXBRL came near the end of the
            ' Mail flags. The Doc and Mail series differ in order and must be paired by name.
            Me.Columns.Add(Me.dcDocIstanzaXBRL)
            Me.dcDocConsorzi = New System.Data.DataColumn("DocConsorzi", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDocConsorzi.MaxLength = 1
            Me.Columns.Add(Me.dcDocConsorzi)
            Me.dcDocRelaGest = New System.Data.DataColumn("DocRelaGest", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDocRelaGest.MaxLength = 1
            Me.Columns.Add(Me.dcDocRelaGest)
            Me.dcDocRelaColl = New System.Data.DataColumn("DocRelaColl", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDocRelaColl.MaxLength = 1
            Me.Columns.Add(Me.dcDocRelaColl)
            Me.dcDocRevisore = New System.Data.DataColumn("DocRevisore", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDocRevisore.MaxLength = 1
            Me.Columns.Add(Me.dcDocRevisore)
            Me.dcDocVerbale = New System.Data.DataColumn("DocVerbale", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDocVerbale.MaxLength = 1
            Me.Columns.Add(Me.dcDocVerbale)
            Me.dcDocVerbAppr = New System.Data.DataColumn("DocVerbAppr", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDocVerbAppr.MaxLength = 1
            Me.Columns.Add(Me.dcDocVerbAppr)
            Me.dcDocVerbNomi = New System.Data.DataColumn("DocVerbNomi", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDocVerbNomi.MaxLength = 1
            Me.Columns.Add(Me.dcDocVerbNomi)
            Me.dcDocVerbDese = New System.Data.DataColumn("DocVerbDese", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDocVerbDese.MaxLength = 1
            Me.Columns.Add(Me.dcDocVerbDese)
            Me.dcDocVerbCdA = New System.Data.DataColumn("DocVerbCdA", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDocVerbCdA.MaxLength = 1
            Me.Columns.Add(Me.dcDocVerbCdA)
            Me.dcDocBilValuta = New System.Data.DataColumn("DocBilValuta", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDocBilValuta.MaxLength = 1
            Me.Columns.Add(Me.dcDocBilValuta)
            Me.dcDocVerbSind = New System.Data.DataColumn("DocVerbSind", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDocVerbSind.MaxLength = 1
            Me.Columns.Add(Me.dcDocVerbSind)
            Me.dcDocBilancio = New System.Data.DataColumn("DocBilancio", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDocBilancio.MaxLength = 1
            ' DocBilancio is last among the Doc flags, while MailBilancio is first among the Mail
            ' flags. DocNotaDepo and DocInviataAnaBil are not defined, although their Mail
            ' counterparts are.
            Me.Columns.Add(Me.dcDocBilancio)
            Me.dcPubblica = New System.Data.DataColumn("Pubblica", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcPubblica.MaxLength = 1
            ' Pubblica is a one-character flag with no twin. It sits between the Doc flags and
            ' Notifica.
            Me.Columns.Add(Me.dcPubblica)
            Me.dcNotifica = New System.Data.DataColumn("Notifica", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNotifica.MaxLength = 1
            ' Notifica is one character wide and has no twin. The three Arch columns follow it.
            Me.Columns.Add(Me.dcNotifica)
            ' DatVarArch and OraVarArch are 8 and 6 characters wide, matching the Var_ groups but
            ' wider than DatVar and OraVar. SiglaOpArch matches the 10-character Var_SiglaOp
            ' columns.
            Me.dcDatVarArch = New System.Data.DataColumn("DatVarArch", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVarArch.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarArch)
            Me.dcOraVarArch = New System.Data.DataColumn("OraVarArch", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVarArch.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarArch)
            Me.dcSiglaOpArch = New System.Data.DataColumn("SiglaOpArch", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSiglaOpArch.MaxLength = 10
            ' SiglaOpArch is the last column added, so within this method its ordinal equals the
            ' column count minus one. Adding the primary key is the only step after it.
            Me.Columns.Add(Me.dcSiglaOpArch)
            ' This declares the pair ChiavePadre and Sys_NumArc as the table's primary key,
            ' because the last argument is True. ADO.NET then sets AllowDBNull to False on both
            ' columns, so a row missing either value is refused when it is added. The pair must be
            ' unique across all rows. Adding or loading a second row with the same two values
            ' raises a ConstraintException while constraints are enforced. Rows.Find takes the two
            ' values in this order, ChiavePadre first. DataAdapter.Fill and DataSet.Merge use this
            ' key to update a matching row in place instead of appending a new one, so changing
            ' the key changes how a reload combines with rows already present. Whether two key
            ' strings count as equal follows the table's CaseSensitive setting. The constraint
            ' comes after every column exists, because a constraint over columns that are not yet
            ' in this table is rejected. Adding it a second time fails on the repeated name
            ' UqcBIL_088.
            Me.Constraints.Add(New System.Data.UniqueConstraint("UqcBIL_088", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcSys_NumArc}, true))
        End Sub
        
    End Class
    
End Class
