' Builds the schema of a strongly typed ADO.NET table nested in a DataSet subclass: a long, fixed
' sequence of typed DataColumn objects, ending with a single-column primary key. InitClass creates
' each column with a name, a CLR type, no expression and element XML mapping. Where needed it sets
' a string MaxLength or a "PK" extended property, then stores the column in its dc field and
' appends it to the table. The dc fields stay Nothing until InitClass has run, so any member that
' reads them depends on that call happening first. The enforced key is KeyDic alone; the seventeen
' "PK" columns carry only a marker that ADO.NET stores but does not act on, and the table numbers
' Sys_Identity itself.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_001DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable


        ''' <summary>
        ''' The schema is built in one straight pass with no branching: each column is created,
        ''' configured and added before the next one starts. The constraint comes last because a
        ''' UniqueConstraint can only reference columns already in this table. Relative ordinals
        ''' follow the order of the Add calls, so inserting, removing or moving a column shifts
        ''' every column after it for code that reads row items by index. Calling this twice on the
        ''' same instance fails on the first Add, since Columns.Add throws DuplicateNameException
        ''' for a name already in the collection.
        ''' </summary>
        Private Sub InitClass()
            ' Every DataColumn in this method is built with Nothing as its expression and
            ' MappingType.Element. Each one therefore holds a stored value rather than a computed
            ' one, and WriteXml writes each as a child element of its row element rather than as
            ' an attribute or as text. Changing the mapping on one column would change the XML
            ' shape produced for every row of this table.
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' MaxLength is enforced only for String columns and only when a value is set. A value
            ' of "AB" here raises ArgumentException, while "A", an empty string and DBNull are all
            ' accepted; DBNull passes because AllowDBNull keeps its default of True. The limit is
            ' also written as a maxLength facet when the schema is exported with WriteXmlSchema.
            Me.dcFLAG.MaxLength = 1
            ' The column is appended through MyBase.Columns, and the dc field assigned above keeps
            ' a direct reference to the same object, so code that goes through the field needs no
            ' lookup by name. A DataColumn can belong to only one table, which is why each one is
            ' created new here rather than shared.
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' DatVar allows 6 characters, while DatVarOmn, DatVarAmm, Var_Data and the other Dat
            ' and Data columns further down allow 8. An 8-character value taken from any of those
            ' is refused here on assignment, so copying between them needs a length check first.
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' OraVar allows 4 characters against 6 for OraVarOmn, OraVarAmm and Var_Ora, so the
            ' same length mismatch applies to this pair as to DatVar: a 6-character value from
            ' those columns fails here.
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' FlagEdit, like FLAG, takes at most one character. ADO.NET does not restrict which
            ' character it is, so any set of allowed values has to be checked by the code that
            ' writes it.
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcKeyDic = New Global.System.Data.DataColumn("KeyDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcKeyDic.MaxLength = 4
            ' ExtendedProperties is a free-form property bag. ADO.NET stores the "PK" entry but
            ' never uses it for keys, uniqueness or null checks, so only code that reads
            ' ExtendedProperties("PK") sees it. KeyDic is the one marked column that also becomes
            ' a real key, through the UniqueConstraint at the end of InitClass, which makes its
            ' values unique and non-null. Among the columns this method adds, KeyDic is the fifth.
            Me.dcKeyDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyDic)
            Me.dcKeyRagSoc = New Global.System.Data.DataColumn("KeyRagSoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcKeyRagSoc.MaxLength = 40
            ' From here on, "PK" marks columns that the enforced key does not include. Two rows
            ' with the same KeyRagSoc, KeyCodFis and TipoSoc are both accepted as long as their
            ' KeyDic values differ. KeyRagSoc accepts 40 characters, so a 41-character value fails
            ' on assignment.
            Me.dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyRagSoc)
            Me.dcKeyCodFis = New Global.System.Data.DataColumn("KeyCodFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' KeyCodFis allows 17 characters, one more than CodFis below and the other CodFis
            ' columns in the later groups, which allow 16. A 17-character KeyCodFis value
            ' therefore cannot be copied into any of them unchanged.
            Me.dcKeyCodFis.MaxLength = 17
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyCodFis)
            ' TipoSoc is the first Short column: it takes values from -32768 to 32767 and has no
            ' MaxLength. Setting 40000 fails with an exception when the row value is assigned,
            ' while 0 and negative numbers are accepted. DBNull is allowed because AllowDBNull is
            ' unchanged. The PK-marked Short columns that follow behave the same way, as do the
            ' Short fillers and other Short columns further down.
            Me.dcTipoSoc = New Global.System.Data.DataColumn("TipoSoc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTipoSoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcTipoSoc)
            Me.dcParIva = New Global.System.Data.DataColumn("ParIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' ParIva allows 11 characters and CodFis 16. Both are plain strings, so ADO.NET checks
            ' only their length, not their content, and a shorter value of, say, 5 characters is
            ' stored as given with no padding.
            Me.dcParIva.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva)
            Me.dcCodFis = New Global.System.Data.DataColumn("CodFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFis)
            Me.dcSubIns = New Global.System.Data.DataColumn("SubIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' SubIns, like the other one-character columns, accepts a single character, an empty
            ' string or DBNull. No DefaultValue is set, so a new row holds DBNull here until
            ' something assigns it, and a test for an empty string does not match that state.
            Me.dcSubIns.MaxLength = 1
            MyBase.Columns.Add(Me.dcSubIns)
            Me.dcDenom1 = New Global.System.Data.DataColumn("Denom1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Denom1 and Filler01 both allow 60 characters. Filler01 is the only filler with that
            ' length, since Filler02 to Filler22 are 12-character strings or Short, so a value
            ' that fits here can fail when moved into a later filler.
            Me.dcDenom1.MaxLength = 60
            MyBase.Columns.Add(Me.dcDenom1)
            Me.dcFiller01 = New Global.System.Data.DataColumn("Filler01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller01.MaxLength = 60
            MyBase.Columns.Add(Me.dcFiller01)
            ' ReddIrap is Short and PK-marked but has no MaxLength. Because the marker affects
            ' nothing in ADO.NET, duplicates and DBNull are both allowed in it.
            Me.dcReddIrap = New Global.System.Data.DataColumn("ReddIrap", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcReddIrap.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcReddIrap)
            ' TipoDich, TipoDichIrap, TipoDichCNM and TipoDichSemp770 are all Short and all
            ' PK-marked. PrgTipoDichCNM, PrgTipoDichIrap and PrgTipoDichRed further down repeat
            ' the same type and marker, so a value valid in one of these seven columns is valid in
            ' all of them.
            Me.dcTipoDich = New Global.System.Data.DataColumn("TipoDich", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTipoDich.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcTipoDich)
            Me.dcTipoDichIrap = New Global.System.Data.DataColumn("TipoDichIrap", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTipoDichIrap.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcTipoDichIrap)
            Me.dcTipoDichCNM = New Global.System.Data.DataColumn("TipoDichCNM", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTipoDichCNM.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcTipoDichCNM)
            Me.dcTipoDichSemp770 = New Global.System.Data.DataColumn("TipoDichSemp770", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTipoDichSemp770.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcTipoDichSemp770)
            Me.dcCorrIntParz770 = New Global.System.Data.DataColumn("CorrIntParz770", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCorrIntParz770.MaxLength = 1
            ' CorrIntParz770 and Simulazione are the only PK-marked columns with a length of 1.
            ' Both reject any value of two or more characters on assignment.
            Me.dcCorrIntParz770.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcCorrIntParz770)
            Me.dcImpDal = New Global.System.Data.DataColumn("ImpDal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' ImpDal and ImpAl are 8-character strings, not dates or numbers, so ADO.NET validates
            ' neither their content nor their relative order. A DataView sorted on them compares
            ' text, so "9" sorts after "10". Both are PK-marked and, like the other marked
            ' columns, may repeat across rows.
            Me.dcImpDal.MaxLength = 8
            Me.dcImpDal.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcImpDal)
            Me.dcImpAl = New Global.System.Data.DataColumn("ImpAl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcImpAl.MaxLength = 8
            Me.dcImpAl.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcImpAl)
            Me.dcSimulazione = New Global.System.Data.DataColumn("Simulazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSimulazione.MaxLength = 1
            Me.dcSimulazione.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcSimulazione)
            ' PrgTipoDichCNM, PrgTipoDichIrap and PrgTipoDichRed close the run of marked Short
            ' columns that began with TipoSoc. There is no Prg column beside TipoDichSemp770, so
            ' code pairing each TipoDich column with a Prg column finds three pairs, not four.
            Me.dcPrgTipoDichCNM = New Global.System.Data.DataColumn("PrgTipoDichCNM", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrgTipoDichCNM.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcPrgTipoDichCNM)
            Me.dcPrgTipoDichIrap = New Global.System.Data.DataColumn("PrgTipoDichIrap", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrgTipoDichIrap.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcPrgTipoDichIrap)
            Me.dcPrgTipoDichRed = New Global.System.Data.DataColumn("PrgTipoDichRed", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrgTipoDichRed.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcPrgTipoDichRed)
            Me.dcDatVarOmn = New Global.System.Data.DataColumn("DatVarOmn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' DatVarOmn and OraVarOmn carry no marker even though they sit inside the marked run,
            ' between PrgTipoDichRed and CodAnag. They allow 8 and 6 characters against 6 and 4
            ' for DatVar and OraVar.
            Me.dcDatVarOmn.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarOmn)
            Me.dcOraVarOmn = New Global.System.Data.DataColumn("OraVarOmn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVarOmn.MaxLength = 6
            MyBase.Columns.Add(Me.dcOraVarOmn)
            Me.dcCodAnag = New Global.System.Data.DataColumn("CodAnag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnag.MaxLength = 12
            ' CodAnag is the last PK-marked column; counting from KeyDic there are seventeen. Its
            ' 12-character limit matches CodAnaAmm, CodAnaLiq, ProfCodAnaInt and the other CodAna
            ' columns, so values move between them without hitting the limit.
            Me.dcCodAnag.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcCodAnag)
            Me.dcNoGestAnag = New Global.System.Data.DataColumn("NoGestAnag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' NoGestAnag takes a single character and, unlike CodAnag just above, carries no
            ' marker.
            Me.dcNoGestAnag.MaxLength = 1
            MyBase.Columns.Add(Me.dcNoGestAnag)
            Me.dcCodComLeg = New Global.System.Data.DataColumn("CodComLeg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' CodComLeg to CapLeg allow 4, 28, 2, 40 and 5 characters. The 4/28 pairing of a
            ' CodCom column with its Com column recurs in every later pair, such as
            ' CodComAmm/ComAmm and CodComResAmm/ComResAmm. IndLeg's 40, however, is longer than
            ' the 30 allowed in the later Ind columns, so an IndLeg value of 31 to 40 characters
            ' does not fit them.
            Me.dcCodComLeg.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComLeg)
            Me.dcComLeg = New Global.System.Data.DataColumn("ComLeg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComLeg.MaxLength = 28
            MyBase.Columns.Add(Me.dcComLeg)
            Me.dcProLeg = New Global.System.Data.DataColumn("ProLeg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProLeg.MaxLength = 2
            MyBase.Columns.Add(Me.dcProLeg)
            Me.dcIndLeg = New Global.System.Data.DataColumn("IndLeg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndLeg.MaxLength = 40
            MyBase.Columns.Add(Me.dcIndLeg)
            Me.dcCapLeg = New Global.System.Data.DataColumn("CapLeg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapLeg.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapLeg)
            Me.dcPreTel = New Global.System.Data.DataColumn("PreTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' PreTel and NumTel allow 4 and 8 characters. A full-length pair joined with no
            ' separator gives 12 characters, exactly the limit of Telefono, added near the end.
            ' Inserting even one separator makes it 13, and the assignment to Telefono fails.
            Me.dcPreTel.MaxLength = 4
            MyBase.Columns.Add(Me.dcPreTel)
            Me.dcNumTel = New Global.System.Data.DataColumn("NumTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumTel.MaxLength = 8
            MyBase.Columns.Add(Me.dcNumTel)
            Me.dcCodPro1 = New Global.System.Data.DataColumn("CodPro1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' CodPro1, DesPro1 and NumRea1 allow 2, 20 and 7 characters, and CodPro2, DesPro2 and
            ' NumRea2 further down repeat those lengths, so values copy between the two sets
            ' without length failures.
            Me.dcCodPro1.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodPro1)
            Me.dcDesPro1 = New Global.System.Data.DataColumn("DesPro1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDesPro1.MaxLength = 20
            MyBase.Columns.Add(Me.dcDesPro1)
            Me.dcNumRea1 = New Global.System.Data.DataColumn("NumRea1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumRea1.MaxLength = 7
            MyBase.Columns.Add(Me.dcNumRea1)
            ' CapSocEuro is Decimal, as are NumAzioni and CapVersEuro. They hold base-10 values
            ' exactly, so 10000.10 stays 10000.10 with no binary rounding. DataColumn sets no
            ' precision or scale for them, so any rounding to a fixed number of decimal places has
            ' to happen in the code that assigns the value.
            Me.dcCapSocEuro = New Global.System.Data.DataColumn("CapSocEuro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCapSocEuro)
            Me.dcNumAzioni = New Global.System.Data.DataColumn("NumAzioni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumAzioni)
            Me.dcSotCapitale = New Global.System.Data.DataColumn("SotCapitale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' SotCapitale sits between the Decimal columns but is an 8-character string. It takes
            ' part in no numeric comparison or sum unless parsed first, and a value such as
            ' "123456789" is refused for length before any parse could happen.
            Me.dcSotCapitale.MaxLength = 8
            MyBase.Columns.Add(Me.dcSotCapitale)
            Me.dcCapVersEuro = New Global.System.Data.DataColumn("CapVersEuro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCapVersEuro)
            Me.dcComCamCom = New Global.System.Data.DataColumn("ComCamCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' ComCamCom allows 32 characters and NomeTrib 28. NomeTrib matches the 28 of the Com
            ' columns while ComCamCom does not, so a ComCamCom value of 29 to 32 characters cannot
            ' be copied into ComLeg or the other Com columns.
            Me.dcComCamCom.MaxLength = 32
            MyBase.Columns.Add(Me.dcComCamCom)
            Me.dcNomeTrib = New Global.System.Data.DataColumn("NomeTrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomeTrib.MaxLength = 28
            MyBase.Columns.Add(Me.dcNomeTrib)
            Me.dcQuotaBorsa = New Global.System.Data.DataColumn("QuotaBorsa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' QuotaBorsa accepts one character. Like the other single-character columns, it holds
            ' DBNull in a new row until assigned.
            Me.dcQuotaBorsa.MaxLength = 1
            MyBase.Columns.Add(Me.dcQuotaBorsa)
            Me.dcAlboCooperativo = New Global.System.Data.DataColumn("AlboCooperativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' AlboCooperativo allows 10 characters and SocDir 40; neither is marked or covered by
            ' a constraint.
            Me.dcAlboCooperativo.MaxLength = 10
            MyBase.Columns.Add(Me.dcAlboCooperativo)
            Me.dcSocDir = New Global.System.Data.DataColumn("SocDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSocDir.MaxLength = 40
            MyBase.Columns.Add(Me.dcSocDir)
            Me.dcCodiceAtti = New Global.System.Data.DataColumn("CodiceAtti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' CodiceAtti and DescrAtt allow 6 and 60 characters. Nothing in the schema links the
            ' two values, so each can be set or left as DBNull independently of the other.
            Me.dcCodiceAtti.MaxLength = 6
            MyBase.Columns.Add(Me.dcCodiceAtti)
            Me.dcDescrAtt = New Global.System.Data.DataColumn("DescrAtt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDescrAtt.MaxLength = 60
            MyBase.Columns.Add(Me.dcDescrAtt)
            Me.dcDenomCapo = New Global.System.Data.DataColumn("DenomCapo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDenomCapo.MaxLength = 60
            MyBase.Columns.Add(Me.dcDenomCapo)
            Me.dcCodEst = New Global.System.Data.DataColumn("CodEst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' CodEst allows 3 characters and Estero 40; CodUfficio and CodiceValuta further down
            ' also allow 3.
            Me.dcCodEst.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodEst)
            Me.dcEstero = New Global.System.Data.DataColumn("Estero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEstero.MaxLength = 40
            MyBase.Columns.Add(Me.dcEstero)
            ' IndicazioneXBRL is Short without a "PK" marker: it has the same -32768 to 32767
            ' range as TipoSoc but not the marker.
            Me.dcIndicazioneXBRL = New Global.System.Data.DataColumn("IndicazioneXBRL", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIndicazioneXBRL)
            Me.dcSocLiquida = New Global.System.Data.DataColumn("SocLiquida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' SocLiquida and SocUnico are separate one-character columns. Nothing in the schema
            ' prevents both from being set or both from being DBNull.
            Me.dcSocLiquida.MaxLength = 1
            MyBase.Columns.Add(Me.dcSocLiquida)
            Me.dcSocUnico = New Global.System.Data.DataColumn("SocUnico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSocUnico.MaxLength = 1
            MyBase.Columns.Add(Me.dcSocUnico)
            Me.dcFiller02 = New Global.System.Data.DataColumn("Filler02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Filler02 to Filler12 are eleven identical 12-character strings, and Filler13 and
            ' Filler14 follow as Short. Removing or reordering any of them shifts every later
            ' column, including the Cogn/Nome/CodAna groups and Sys_Identity, for code that reads
            ' by index.
            Me.dcFiller02.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller02)
            Me.dcFiller03 = New Global.System.Data.DataColumn("Filler03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller03.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller03)
            Me.dcFiller04 = New Global.System.Data.DataColumn("Filler04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller04.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller04)
            Me.dcFiller05 = New Global.System.Data.DataColumn("Filler05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller05.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller05)
            Me.dcFiller06 = New Global.System.Data.DataColumn("Filler06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller06.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller06)
            Me.dcFiller07 = New Global.System.Data.DataColumn("Filler07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller07.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller07)
            Me.dcFiller08 = New Global.System.Data.DataColumn("Filler08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller08.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller08)
            Me.dcFiller09 = New Global.System.Data.DataColumn("Filler09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller09.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller09)
            Me.dcFiller10 = New Global.System.Data.DataColumn("Filler10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller10.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller10)
            Me.dcFiller11 = New Global.System.Data.DataColumn("Filler11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller11.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller11)
            Me.dcFiller12 = New Global.System.Data.DataColumn("Filler12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller12.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller12)
            Me.dcFiller13 = New Global.System.Data.DataColumn("Filler13", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller13)
            Me.dcFiller14 = New Global.System.Data.DataColumn("Filler14", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller14)
            Me.dcEMail = New Global.System.Data.DataColumn("EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' EMail allows 50 characters, the same as ProfEMail and every EMail column in the
            ' CodFis groups further down, so a value that fits here fits all of them.
            Me.dcEMail.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMail)
            Me.dcNonInviareMail = New Global.System.Data.DataColumn("NonInviareMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' NonInviareMail is a single character kept apart from EMail. Nothing in the schema
            ' ties its value to whether EMail is filled.
            Me.dcNonInviareMail.MaxLength = 1
            MyBase.Columns.Add(Me.dcNonInviareMail)
            ' TipoAmm is Short and opens a group with DatVarAmm and OraVarAmm. Those allow 8 and 6
            ' characters, like DatVarOmn and OraVarOmn, rather than the 6 and 4 of DatVar and
            ' OraVar.
            Me.dcTipoAmm = New Global.System.Data.DataColumn("TipoAmm", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoAmm)
            Me.dcDatVarAmm = New Global.System.Data.DataColumn("DatVarAmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVarAmm.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarAmm)
            Me.dcOraVarAmm = New Global.System.Data.DataColumn("OraVarAmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVarAmm.MaxLength = 6
            MyBase.Columns.Add(Me.dcOraVarAmm)
            Me.dcCognAmm = New Global.System.Data.DataColumn("CognAmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' From CognAmm on, each Cogn and Nome column allows 20 characters and each CodAna
            ' column 12. The groups for Liq, Pres, AmmiDel, AmmiDis, AmmiCon1 to 5, PresDual,
            ' Coll, PresComi, PresCons and ColleLiqui1 to 5 repeat these lengths. A value valid in
            ' one group therefore fits the matching column of any other, and a 21-character value
            ' fails in all of them.
            Me.dcCognAmm.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognAmm)
            Me.dcNomeAmm = New Global.System.Data.DataColumn("NomeAmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomeAmm.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeAmm)
            Me.dcCodAnaAmm = New Global.System.Data.DataColumn("CodAnaAmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaAmm.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaAmm)
            ' The Liq group, like Amm, has only Cogn, Nome and CodAna. Neither has a FirmaDocPDF
            ' column, so code that looks up a flag for every group finds none for these two.
            Me.dcCognLiq = New Global.System.Data.DataColumn("CognLiq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognLiq.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognLiq)
            Me.dcNomeLiq = New Global.System.Data.DataColumn("NomeLiq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomeLiq.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeLiq)
            Me.dcCodAnaLiq = New Global.System.Data.DataColumn("CodAnaLiq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaLiq.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaLiq)
            Me.dcCognPres = New Global.System.Data.DataColumn("CognPres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognPres.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognPres)
            Me.dcNomePres = New Global.System.Data.DataColumn("NomePres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomePres.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomePres)
            ' FirmaDocPDFPres sits between NomePres and CodAnaPres, the same slot the flag takes
            ' in the AmmiDel and AmmiCon groups, and like them it holds a single character.
            Me.dcFirmaDocPDFPres = New Global.System.Data.DataColumn("FirmaDocPDFPres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFirmaDocPDFPres.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaDocPDFPres)
            Me.dcCodAnaPres = New Global.System.Data.DataColumn("CodAnaPres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaPres.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaPres)
            ' AmmiDel follows the Pres layout: Cogn, Nome, a one-character FirmaDocPDFAmmiDel
            ' flag, then CodAna. The later CodFis group columns for this suffix also use AmmiDel,
            ' but the DatNas, CodCom and Com columns use AmmDel.
            Me.dcCognAmmiDel = New Global.System.Data.DataColumn("CognAmmiDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognAmmiDel.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognAmmiDel)
            Me.dcNomeAmmiDel = New Global.System.Data.DataColumn("NomeAmmiDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomeAmmiDel.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeAmmiDel)
            Me.dcFirmaDocPDFAmmiDel = New Global.System.Data.DataColumn("FirmaDocPDFAmmiDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFirmaDocPDFAmmiDel.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaDocPDFAmmiDel)
            Me.dcCodAnaAmmiDel = New Global.System.Data.DataColumn("CodAnaAmmiDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaAmmiDel.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaAmmiDel)
            ' AmmiDis has no flag column, so its name group is three columns wide against four for
            ' AmmiDel. An index computed from AmmiDel's layout lands on the wrong column in this
            ' group.
            Me.dcCognAmmiDis = New Global.System.Data.DataColumn("CognAmmiDis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognAmmiDis.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognAmmiDis)
            Me.dcNomeAmmiDis = New Global.System.Data.DataColumn("NomeAmmiDis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomeAmmiDis.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeAmmiDis)
            Me.dcCodAnaAmmiDis = New Global.System.Data.DataColumn("CodAnaAmmiDis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaAmmiDis.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaAmmiDis)
            ' The five AmmiCon groups add their four columns in the same order. Building names as
            ' "CognAmmiCon" & n for n from 1 to 5 reaches every one, while n = 6 finds no column
            ' and the Columns indexer returns Nothing for that name.
            Me.dcCognAmmiCon1 = New Global.System.Data.DataColumn("CognAmmiCon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognAmmiCon1.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognAmmiCon1)
            Me.dcNomeAmmiCon1 = New Global.System.Data.DataColumn("NomeAmmiCon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomeAmmiCon1.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeAmmiCon1)
            ' FirmaDocPDF01 sits between NomeAmmiCon1 and CodAnaAmmiCon1, and 02 to 05 follow the
            ' same pattern in the next AmmiCon blocks. The number, not the column's position, is
            ' what pairs each flag with bridator block.
            Me.dcFirmaDocPDF01 = New Global.System.Data.DataColumn("FirmaDocPDF01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFirmaDocPDF01.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaDocPDF01)
            Me.dcCodAnaAmmiCon1 = New Global.System.Data.DataColumn("CodAnaAmmiCon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaAmmiCon1.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaAmmiCon1)
            ' CognAmmiCon2 sits 4 positions after CognAmmiCon1, because each AmmiCon name group
            ' has four columns including its flag; CognAmmiCon5 is therefore 16 positions after
            ' CognAmmiCon1.
            Me.dcCognAmmiCon2 = New Global.System.Data.DataColumn("CognAmmiCon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognAmmiCon2.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognAmmiCon2)
            Me.dcNomeAmmiCon2 = New Global.System.Data.DataColumn("NomeAmmiCon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomeAmmiCon2.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeAmmiCon2)
            Me.dcFirmaDocPDF02 = New Global.System.Data.DataColumn("FirmaDocPDF02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFirmaDocPDF02.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaDocPDF02)
            Me.dcCodAnaAmmiCon2 = New Global.System.Data.DataColumn("CodAnaAmmiCon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaAmmiCon2.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaAmmiCon2)
            Me.dcCognAmmiCon3 = New Global.System.Data.DataColumn("CognAmmiCon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognAmmiCon3.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognAmmiCon3)
            Me.dcNomeAmmiCon3 = New Global.System.Data.DataColumn("NomeAmmiCon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomeAmmiCon3.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeAmmiCon3)
            Me.dcFirmaDocPDF03 = New Global.System.Data.DataColumn("FirmaDocPDF03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFirmaDocPDF03.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaDocPDF03)
            Me.dcCodAnaAmmiCon3 = New Global.System.Data.DataColumn("CodAnaAmmiCon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaAmmiCon3.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaAmmiCon3)
            Me.dcCognAmmiCon4 = New Global.System.Data.DataColumn("CognAmmiCon4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognAmmiCon4.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognAmmiCon4)
            Me.dcNomeAmmiCon4 = New Global.System.Data.DataColumn("NomeAmmiCon4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomeAmmiCon4.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeAmmiCon4)
            Me.dcFirmaDocPDF04 = New Global.System.Data.DataColumn("FirmaDocPDF04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFirmaDocPDF04.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaDocPDF04)
            Me.dcCodAnaAmmiCon4 = New Global.System.Data.DataColumn("CodAnaAmmiCon4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaAmmiCon4.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaAmmiCon4)
            Me.dcCognAmmiCon5 = New Global.System.Data.DataColumn("CognAmmiCon5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognAmmiCon5.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognAmmiCon5)
            Me.dcNomeAmmiCon5 = New Global.System.Data.DataColumn("NomeAmmiCon5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomeAmmiCon5.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeAmmiCon5)
            Me.dcFirmaDocPDF05 = New Global.System.Data.DataColumn("FirmaDocPDF05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFirmaDocPDF05.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaDocPDF05)
            Me.dcCodAnaAmmiCon5 = New Global.System.Data.DataColumn("CodAnaAmmiCon5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaAmmiCon5.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaAmmiCon5)
            ' PresDual, Coll, PresComi and PresCons each add Cogn, Nome and CodAna with no flag.
            ' PresDual later gets a DatNas/CodCom/Com triple but no CodFis group, while Coll,
            ' PresComi and PresCons get neither.
            Me.dcCognPresDual = New Global.System.Data.DataColumn("CognPresDual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognPresDual.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognPresDual)
            Me.dcNomePresDual = New Global.System.Data.DataColumn("NomePresDual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomePresDual.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomePresDual)
            Me.dcCodAnaPresDual = New Global.System.Data.DataColumn("CodAnaPresDual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaPresDual.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaPresDual)
            Me.dcCognColl = New Global.System.Data.DataColumn("CognColl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognColl.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognColl)
            Me.dcNomeColl = New Global.System.Data.DataColumn("NomeColl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomeColl.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeColl)
            Me.dcCodAnaColl = New Global.System.Data.DataColumn("CodAnaColl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaColl.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaColl)
            Me.dcCognPresComi = New Global.System.Data.DataColumn("CognPresComi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognPresComi.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognPresComi)
            Me.dcNomePresComi = New Global.System.Data.DataColumn("NomePresComi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomePresComi.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomePresComi)
            Me.dcCodAnaPresComi = New Global.System.Data.DataColumn("CodAnaPresComi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaPresComi.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaPresComi)
            Me.dcCognPresCons = New Global.System.Data.DataColumn("CognPresCons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognPresCons.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognPresCons)
            Me.dcNomePresCons = New Global.System.Data.DataColumn("NomePresCons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomePresCons.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomePresCons)
            Me.dcCodAnaPresCons = New Global.System.Data.DataColumn("CodAnaPresCons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaPresCons.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaPresCons)
            Me.dcRevisoCognome = New Global.System.Data.DataColumn("RevisoCognome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' RevisoCognome and RevisoNome, like SegreCognome and SegreNome below, put Cognome and
            ' Nome at the end of the name instead of using the Cogn and Nome prefixes found
            ' elsewhere. Name-building code based on that prefix misses them. Reviso has a
            ' CodAnaRev column, while Segre has none.
            Me.dcRevisoCognome.MaxLength = 20
            MyBase.Columns.Add(Me.dcRevisoCognome)
            Me.dcRevisoNome = New Global.System.Data.DataColumn("RevisoNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRevisoNome.MaxLength = 20
            MyBase.Columns.Add(Me.dcRevisoNome)
            Me.dcCodAnaRev = New Global.System.Data.DataColumn("CodAnaRev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaRev.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaRev)
            Me.dcSegreCognome = New Global.System.Data.DataColumn("SegreCognome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSegreCognome.MaxLength = 20
            MyBase.Columns.Add(Me.dcSegreCognome)
            Me.dcSegreNome = New Global.System.Data.DataColumn("SegreNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSegreNome.MaxLength = 20
            MyBase.Columns.Add(Me.dcSegreNome)
            ' Modalita is a Short column with no marker, so it takes any value in the -32768 to
            ' 32767 range or DBNull.
            Me.dcModalita = New Global.System.Data.DataColumn("Modalita", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcModalita)
            Me.dcCodUfficio = New Global.System.Data.DataColumn("CodUfficio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' CodUfficio, SubCodUfficio and DesUfficio allow 3, 1 and 60 characters. They are
            ' independent strings with no link enforced between them.
            Me.dcCodUfficio.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodUfficio)
            Me.dcSubCodUfficio = New Global.System.Data.DataColumn("SubCodUfficio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSubCodUfficio.MaxLength = 1
            MyBase.Columns.Add(Me.dcSubCodUfficio)
            Me.dcDesUfficio = New Global.System.Data.DataColumn("DesUfficio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDesUfficio.MaxLength = 60
            MyBase.Columns.Add(Me.dcDesUfficio)
            Me.dcCodPro2 = New Global.System.Data.DataColumn("CodPro2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodPro2.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodPro2)
            Me.dcDesPro2 = New Global.System.Data.DataColumn("DesPro2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDesPro2.MaxLength = 20
            MyBase.Columns.Add(Me.dcDesPro2)
            Me.dcNumRea2 = New Global.System.Data.DataColumn("NumRea2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumRea2.MaxLength = 7
            MyBase.Columns.Add(Me.dcNumRea2)
            Me.dcAutorizzazione = New Global.System.Data.DataColumn("Autorizzazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Autorizzazione allows 80 characters, the largest MaxLength set anywhere in this
            ' method, so it is the one string column into which a value of 61 to 80 characters
            ' fits.
            Me.dcAutorizzazione.MaxLength = 80
            MyBase.Columns.Add(Me.dcAutorizzazione)
            Me.dcDataSottAll = New Global.System.Data.DataColumn("DataSottAll", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' DataSottAll, CodComSottAll and ComSottAll use the 8, 4 and 28 lengths found in the
            ' DatNas, CodCom and Com triples later in the method, so the same copy rules apply to
            ' them.
            Me.dcDataSottAll.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataSottAll)
            Me.dcCodComSottAll = New Global.System.Data.DataColumn("CodComSottAll", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComSottAll.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComSottAll)
            Me.dcComSottAll = New Global.System.Data.DataColumn("ComSottAll", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComSottAll.MaxLength = 28
            MyBase.Columns.Add(Me.dcComSottAll)
            Me.dcDataRegVerb = New Global.System.Data.DataColumn("DataRegVerb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' DataRegVerb allows 8 characters and NumRegVerb 15. NumRegVerb is a string, so a
            ' value such as "000123" keeps its leading zeros exactly as assigned.
            Me.dcDataRegVerb.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataRegVerb)
            Me.dcNumRegVerb = New Global.System.Data.DataColumn("NumRegVerb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumRegVerb.MaxLength = 15
            MyBase.Columns.Add(Me.dcNumRegVerb)
            Me.dcCodicePratica = New Global.System.Data.DataColumn("CodicePratica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodicePratica.MaxLength = 8
            MyBase.Columns.Add(Me.dcCodicePratica)
            ' PagineNI is Long (Int64). Unlike the Short columns, it cannot overflow for any
            ' realistic page count; bridator limit is 9,223,372,036,854,775,807.
            Me.dcPagineNI = New Global.System.Data.DataColumn("PagineNI", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            ' PagineNI starts as DBNull in a new row. Casting it to Long with CType or DirectCast
            ' before it is set throws InvalidCastException, so a reader has to check IsNull first.
            MyBase.Columns.Add(Me.dcPagineNI)
            ' CognPresDir and NomePresDir have no CodAna column beside them. PresDir's DatNas,
            ' CodCom, Com and CodFis group columns come much later in the method.
            Me.dcCognPresDir = New Global.System.Data.DataColumn("CognPresDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognPresDir.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognPresDir)
            Me.dcNomePresDir = New Global.System.Data.DataColumn("NomePresDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomePresDir.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomePresDir)
            Me.dcProfCognome = New Global.System.Data.DataColumn("ProfCognome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' The Prof columns from ProfCognome to DesProvincia keep the 20-character Cogn and
            ' Nome limits, 16 for ProfCF as for CodFis, Short for ProfQualifica, and 10, 2 and 20
            ' for NumeroAlbo, SiglaProvincia and DesProvincia. ProfCodAnaInt, ProfCodComFis to
            ' ProfEMail, and ProfTelefono are added far below, so the Prof columns are spread over
            ' several places in the column order.
            Me.dcProfCognome.MaxLength = 20
            MyBase.Columns.Add(Me.dcProfCognome)
            Me.dcProfNome = New Global.System.Data.DataColumn("ProfNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProfNome.MaxLength = 20
            MyBase.Columns.Add(Me.dcProfNome)
            Me.dcProfCF = New Global.System.Data.DataColumn("ProfCF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProfCF.MaxLength = 16
            MyBase.Columns.Add(Me.dcProfCF)
            Me.dcProfQualifica = New Global.System.Data.DataColumn("ProfQualifica", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcProfQualifica)
            Me.dcNumeroAlbo = New Global.System.Data.DataColumn("NumeroAlbo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNumeroAlbo.MaxLength = 10
            MyBase.Columns.Add(Me.dcNumeroAlbo)
            Me.dcSiglaProvincia = New Global.System.Data.DataColumn("SiglaProvincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSiglaProvincia.MaxLength = 2
            MyBase.Columns.Add(Me.dcSiglaProvincia)
            Me.dcDesProvincia = New Global.System.Data.DataColumn("DesProvincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDesProvincia.MaxLength = 20
            MyBase.Columns.Add(Me.dcDesProvincia)
            ' CognPresDel and NomePresDel have no CodAna or flag column. PresDel's CodFis group is
            ' the last of all the CodFis groups, and PresDel has no DatNas triple.
            Me.dcCognPresDel = New Global.System.Data.DataColumn("CognPresDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognPresDel.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognPresDel)
            Me.dcNomePresDel = New Global.System.Data.DataColumn("NomePresDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomePresDel.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomePresDel)
            Me.dcConformitaDesNI = New Global.System.Data.DataColumn("ConformitaDesNI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' The suffixes NI, VA, AA, AI, XX and VP recur across the ConformitaDes, Escludi_ and
            ' DichConf…NPag columns, but the sets differ. ConformitaDes covers NI, VA, AA, AI and
            ' XX; Escludi_ covers NI, VA, VP, AA and AI; the NPag flags are DichConfNPag plus VA,
            ' XX and AA. A loop over one suffix list therefore finds no column for some names in
            ' another set.
            Me.dcConformitaDesNI.MaxLength = 60
            MyBase.Columns.Add(Me.dcConformitaDesNI)
            Me.dcDichConfCod = New Global.System.Data.DataColumn("DichConfCod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' DichConfCod and DichConfNPag take one character each, like the three DichConf…NPag
            ' flags added further down.
            Me.dcDichConfCod.MaxLength = 1
            MyBase.Columns.Add(Me.dcDichConfCod)
            Me.dcDichConfNPag = New Global.System.Data.DataColumn("DichConfNPag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDichConfNPag.MaxLength = 1
            MyBase.Columns.Add(Me.dcDichConfNPag)
            Me.dcConformitaDesVA = New Global.System.Data.DataColumn("ConformitaDesVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcConformitaDesVA.MaxLength = 60
            MyBase.Columns.Add(Me.dcConformitaDesVA)
            Me.dcConformitaDesAA = New Global.System.Data.DataColumn("ConformitaDesAA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcConformitaDesAA.MaxLength = 60
            MyBase.Columns.Add(Me.dcConformitaDesAA)
            Me.dcConformitaDesAI = New Global.System.Data.DataColumn("ConformitaDesAI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcConformitaDesAI.MaxLength = 60
            MyBase.Columns.Add(Me.dcConformitaDesAI)
            Me.dcConformitaDesXX = New Global.System.Data.DataColumn("ConformitaDesXX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcConformitaDesXX.MaxLength = 60
            MyBase.Columns.Add(Me.dcConformitaDesXX)
            Me.dcDenGruppoSoc = New Global.System.Data.DataColumn("DenGruppoSoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDenGruppoSoc.MaxLength = 60
            MyBase.Columns.Add(Me.dcDenGruppoSoc)
            Me.dcFiller15 = New Global.System.Data.DataColumn("Filler15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Filler15 to Filler20 are six more 12-character strings and Filler21 is Short.
            ' Counting Filler13 and Filler14, that makes three Short fillers in all.
            Me.dcFiller15.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller15)
            Me.dcFiller16 = New Global.System.Data.DataColumn("Filler16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller16.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller16)
            Me.dcFiller17 = New Global.System.Data.DataColumn("Filler17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller17.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller17)
            Me.dcFiller18 = New Global.System.Data.DataColumn("Filler18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller18.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller18)
            Me.dcFiller19 = New Global.System.Data.DataColumn("Filler19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller19.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller19)
            Me.dcFiller20 = New Global.System.Data.DataColumn("Filler20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller20.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller20)
            Me.dcFiller21 = New Global.System.Data.DataColumn("Filler21", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFiller21)
            Me.dcEscludi_NI = New Global.System.Data.DataColumn("Escludi_NI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Escludi_NI to Escludi_AI are five single-character columns. A new row holds DBNull
            ' in each, not an empty string, so a test for "" does not match an unset value.
            Me.dcEscludi_NI.MaxLength = 1
            MyBase.Columns.Add(Me.dcEscludi_NI)
            Me.dcEscludi_VA = New Global.System.Data.DataColumn("Escludi_VA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEscludi_VA.MaxLength = 1
            MyBase.Columns.Add(Me.dcEscludi_VA)
            Me.dcEscludi_VP = New Global.System.Data.DataColumn("Escludi_VP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEscludi_VP.MaxLength = 1
            MyBase.Columns.Add(Me.dcEscludi_VP)
            Me.dcEscludi_AA = New Global.System.Data.DataColumn("Escludi_AA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEscludi_AA.MaxLength = 1
            MyBase.Columns.Add(Me.dcEscludi_AA)
            Me.dcEscludi_AI = New Global.System.Data.DataColumn("Escludi_AI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEscludi_AI.MaxLength = 1
            MyBase.Columns.Add(Me.dcEscludi_AI)
            Me.dcDataApproBil = New Global.System.Data.DataColumn("DataApproBil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' DataApproBil allows 8 characters, like the other Data columns, and Qualifica allows
            ' 50.
            Me.dcDataApproBil.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataApproBil)
            Me.dcQualifica = New Global.System.Data.DataColumn("Qualifica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcQualifica.MaxLength = 50
            MyBase.Columns.Add(Me.dcQualifica)
            ' Filler22 is a 12-character string. It sits apart from the other fillers, so bridator
            ' ordinal falls among the signatory columns.
            Me.dcFiller22 = New Global.System.Data.DataColumn("Filler22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFiller22.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller22)
            Me.dcCodiceValuta = New Global.System.Data.DataColumn("CodiceValuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodiceValuta.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodiceValuta)
            Me.dcCognColleLiqui1 = New Global.System.Data.DataColumn("CognColleLiqui1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' The five ColleLiqui groups each add Cogn, Nome and CodAna with the usual 20, 20 and
            ' 12 lengths. Unlike the AmmiCon groups, they carry no flag between them; their
            ' FirmaPDFLiqui01 to 05 flags come as a run after AziendaDiProva, so a layout written
            ' for AmmiCon does not apply here.
            Me.dcCognColleLiqui1.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognColleLiqui1)
            Me.dcNomeColleLiqui1 = New Global.System.Data.DataColumn("NomeColleLiqui1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomeColleLiqui1.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeColleLiqui1)
            Me.dcCodAnaColleLiqui1 = New Global.System.Data.DataColumn("CodAnaColleLiqui1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaColleLiqui1.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaColleLiqui1)
            ' CognColleLiqui2 sits 3 positions after CognColleLiqui1, because these name groups
            ' have no flag column; CognColleLiqui5 is 12 positions after CognColleLiqui1.
            Me.dcCognColleLiqui2 = New Global.System.Data.DataColumn("CognColleLiqui2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognColleLiqui2.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognColleLiqui2)
            Me.dcNomeColleLiqui2 = New Global.System.Data.DataColumn("NomeColleLiqui2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomeColleLiqui2.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeColleLiqui2)
            Me.dcCodAnaColleLiqui2 = New Global.System.Data.DataColumn("CodAnaColleLiqui2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaColleLiqui2.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaColleLiqui2)
            Me.dcCognColleLiqui3 = New Global.System.Data.DataColumn("CognColleLiqui3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognColleLiqui3.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognColleLiqui3)
            Me.dcNomeColleLiqui3 = New Global.System.Data.DataColumn("NomeColleLiqui3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomeColleLiqui3.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeColleLiqui3)
            Me.dcCodAnaColleLiqui3 = New Global.System.Data.DataColumn("CodAnaColleLiqui3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaColleLiqui3.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaColleLiqui3)
            Me.dcCognColleLiqui4 = New Global.System.Data.DataColumn("CognColleLiqui4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognColleLiqui4.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognColleLiqui4)
            Me.dcNomeColleLiqui4 = New Global.System.Data.DataColumn("NomeColleLiqui4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomeColleLiqui4.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeColleLiqui4)
            Me.dcCodAnaColleLiqui4 = New Global.System.Data.DataColumn("CodAnaColleLiqui4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaColleLiqui4.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaColleLiqui4)
            Me.dcCognColleLiqui5 = New Global.System.Data.DataColumn("CognColleLiqui5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCognColleLiqui5.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognColleLiqui5)
            Me.dcNomeColleLiqui5 = New Global.System.Data.DataColumn("NomeColleLiqui5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcNomeColleLiqui5.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeColleLiqui5)
            Me.dcCodAnaColleLiqui5 = New Global.System.Data.DataColumn("CodAnaColleLiqui5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodAnaColleLiqui5.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaColleLiqui5)
            Me.dcAziendaDiProva = New Global.System.Data.DataColumn("AziendaDiProva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' AziendaDiProva takes one character. It sits between the ColleLiqui name groups and
            ' their flags, so the ColleLiqui columns here are not one contiguous block.
            Me.dcAziendaDiProva.MaxLength = 1
            MyBase.Columns.Add(Me.dcAziendaDiProva)
            Me.dcFirmaPDFLiqui01 = New Global.System.Data.DataColumn("FirmaPDFLiqui01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' FirmaPDFLiqui01 to 05 use the prefix FirmaPDFLiqui, not FirmaDocPDF. A search for
            ' names starting with FirmaDocPDF finds the Pres, AmmiDel and AmmiCon flags but none
            ' of these.
            Me.dcFirmaPDFLiqui01.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaPDFLiqui01)
            Me.dcFirmaPDFLiqui02 = New Global.System.Data.DataColumn("FirmaPDFLiqui02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFirmaPDFLiqui02.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaPDFLiqui02)
            Me.dcFirmaPDFLiqui03 = New Global.System.Data.DataColumn("FirmaPDFLiqui03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFirmaPDFLiqui03.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaPDFLiqui03)
            Me.dcFirmaPDFLiqui04 = New Global.System.Data.DataColumn("FirmaPDFLiqui04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFirmaPDFLiqui04.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaPDFLiqui04)
            Me.dcFirmaPDFLiqui05 = New Global.System.Data.DataColumn("FirmaPDFLiqui05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFirmaPDFLiqui05.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaPDFLiqui05)
            Me.dcDichConfVANPag = New Global.System.Data.DataColumn("DichConfVANPag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' DichConfVANPag, DichConfXXNPag and DichConfAANPag are added in that order, which
            ' differs from the NI, VA, AA, AI, XX order of the ConformitaDes columns, so positions
            ' in one run do not map onto the other.
            Me.dcDichConfVANPag.MaxLength = 1
            MyBase.Columns.Add(Me.dcDichConfVANPag)
            Me.dcDichConfXXNPag = New Global.System.Data.DataColumn("DichConfXXNPag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDichConfXXNPag.MaxLength = 1
            MyBase.Columns.Add(Me.dcDichConfXXNPag)
            Me.dcDichConfAANPag = New Global.System.Data.DataColumn("DichConfAANPag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDichConfAANPag.MaxLength = 1
            MyBase.Columns.Add(Me.dcDichConfAANPag)
            Me.dcVar_Data = New Global.System.Data.DataColumn("Var_Data", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Var_Data, Var_Ora and Var_SiglaOp allow 8, 6 and 10 characters; the first two match
            ' DatVarOmn and OraVarOmn in length.
            Me.dcVar_Data.MaxLength = 8
            MyBase.Columns.Add(Me.dcVar_Data)
            Me.dcVar_Ora = New Global.System.Data.DataColumn("Var_Ora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcVar_Ora.MaxLength = 6
            MyBase.Columns.Add(Me.dcVar_Ora)
            Me.dcVar_SiglaOp = New Global.System.Data.DataColumn("Var_SiglaOp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcVar_SiglaOp.MaxLength = 10
            MyBase.Columns.Add(Me.dcVar_SiglaOp)
            ' ID_Posizione is Long with no AutoIncrement, unlike Sys_Identity. Every value here
            ' comes from the code that sets it, and a new row starts with DBNull.
            Me.dcID_Posizione = New Global.System.Data.DataColumn("ID_Posizione", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcID_Posizione)
            Me.dcProfCodAnaInt = New Global.System.Data.DataColumn("ProfCodAnaInt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' ProfCodAnaInt allows 12 characters like the CodAna columns, and stands apart from
            ' the other Prof columns in the column order.
            Me.dcProfCodAnaInt.MaxLength = 12
            MyBase.Columns.Add(Me.dcProfCodAnaInt)
            Me.dcDatNasAmm = New Global.System.Data.DataColumn("DatNasAmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' From DatNasAmm on, DatNas, CodCom and Com columns come in triples of 8, 4 and 28
            ' characters. The order is Amm, Liq, ColleLiqui1 to 5, Pres, AmmDel, AmmiDis, AmmiCon1
            ' to 5, PresDir and PresDual: 17 triples and 51 columns. Two names break the pattern:
            ' the Pres triple starts with DatNasPre, and the AmmiDel triple uses AmmDel. Names
            ' built from a group suffix need those two handled separately.
            Me.dcDatNasAmm.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasAmm)
            Me.dcCodComAmm = New Global.System.Data.DataColumn("CodComAmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComAmm.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComAmm)
            Me.dcComAmm = New Global.System.Data.DataColumn("ComAmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComAmm.MaxLength = 28
            MyBase.Columns.Add(Me.dcComAmm)
            Me.dcDatNasLiq = New Global.System.Data.DataColumn("DatNasLiq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatNasLiq.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasLiq)
            Me.dcCodComLiq = New Global.System.Data.DataColumn("CodComLiq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComLiq.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComLiq)
            Me.dcComLiq = New Global.System.Data.DataColumn("ComLiq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComLiq.MaxLength = 28
            MyBase.Columns.Add(Me.dcComLiq)
            ' The ColleLiqui triples run from 1 to 5 with nothing between them, so their fifteen
            ' columns are consecutive and DatNasColleLiqui5 sits 12 positions after
            ' DatNasColleLiqui1.
            Me.dcDatNasColleLiqui1 = New Global.System.Data.DataColumn("DatNasColleLiqui1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatNasColleLiqui1.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasColleLiqui1)
            Me.dcCodComColleLiqui1 = New Global.System.Data.DataColumn("CodComColleLiqui1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComColleLiqui1.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComColleLiqui1)
            Me.dcComColleLiqui1 = New Global.System.Data.DataColumn("ComColleLiqui1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComColleLiqui1.MaxLength = 28
            MyBase.Columns.Add(Me.dcComColleLiqui1)
            Me.dcDatNasColleLiqui2 = New Global.System.Data.DataColumn("DatNasColleLiqui2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatNasColleLiqui2.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasColleLiqui2)
            Me.dcCodComColleLiqui2 = New Global.System.Data.DataColumn("CodComColleLiqui2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComColleLiqui2.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComColleLiqui2)
            Me.dcComColleLiqui2 = New Global.System.Data.DataColumn("ComColleLiqui2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComColleLiqui2.MaxLength = 28
            MyBase.Columns.Add(Me.dcComColleLiqui2)
            Me.dcDatNasColleLiqui3 = New Global.System.Data.DataColumn("DatNasColleLiqui3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatNasColleLiqui3.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasColleLiqui3)
            Me.dcCodComColleLiqui3 = New Global.System.Data.DataColumn("CodComColleLiqui3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComColleLiqui3.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComColleLiqui3)
            Me.dcComColleLiqui3 = New Global.System.Data.DataColumn("ComColleLiqui3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComColleLiqui3.MaxLength = 28
            MyBase.Columns.Add(Me.dcComColleLiqui3)
            Me.dcDatNasColleLiqui4 = New Global.System.Data.DataColumn("DatNasColleLiqui4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatNasColleLiqui4.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasColleLiqui4)
            Me.dcCodComColleLiqui4 = New Global.System.Data.DataColumn("CodComColleLiqui4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComColleLiqui4.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComColleLiqui4)
            Me.dcComColleLiqui4 = New Global.System.Data.DataColumn("ComColleLiqui4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComColleLiqui4.MaxLength = 28
            MyBase.Columns.Add(Me.dcComColleLiqui4)
            Me.dcDatNasColleLiqui5 = New Global.System.Data.DataColumn("DatNasColleLiqui5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatNasColleLiqui5.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasColleLiqui5)
            Me.dcCodComColleLiqui5 = New Global.System.Data.DataColumn("CodComColleLiqui5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComColleLiqui5.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComColleLiqui5)
            Me.dcComColleLiqui5 = New Global.System.Data.DataColumn("ComColleLiqui5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComColleLiqui5.MaxLength = 28
            MyBase.Columns.Add(Me.dcComColleLiqui5)
            Me.dcDatNasPre = New Global.System.Data.DataColumn("DatNasPre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' DatNasPre is followed by CodComPres and ComPres, which use the full Pres suffix, so
            ' the three names in this one triple do not share a suffix.
            Me.dcDatNasPre.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasPre)
            Me.dcCodComPres = New Global.System.Data.DataColumn("CodComPres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComPres.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComPres)
            Me.dcComPres = New Global.System.Data.DataColumn("ComPres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComPres.MaxLength = 28
            MyBase.Columns.Add(Me.dcComPres)
            Me.dcDatNasAmmDel = New Global.System.Data.DataColumn("DatNasAmmDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' DatNasAmmDel, CodComAmmDel and ComAmmDel all use AmmDel, while the name group and
            ' the CodFis group for the same columns use AmmiDel.
            Me.dcDatNasAmmDel.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasAmmDel)
            Me.dcCodComAmmDel = New Global.System.Data.DataColumn("CodComAmmDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComAmmDel.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComAmmDel)
            Me.dcComAmmDel = New Global.System.Data.DataColumn("ComAmmDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComAmmDel.MaxLength = 28
            MyBase.Columns.Add(Me.dcComAmmDel)
            Me.dcDatNasAmmiDis = New Global.System.Data.DataColumn("DatNasAmmiDis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatNasAmmiDis.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasAmmiDis)
            Me.dcCodComAmmiDis = New Global.System.Data.DataColumn("CodComAmmiDis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComAmmiDis.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComAmmiDis)
            Me.dcComAmmiDis = New Global.System.Data.DataColumn("ComAmmiDis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComAmmiDis.MaxLength = 28
            MyBase.Columns.Add(Me.dcComAmmiDis)
            Me.dcDatNasAmmiCon1 = New Global.System.Data.DataColumn("DatNasAmmiCon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatNasAmmiCon1.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasAmmiCon1)
            Me.dcCodComAmmiCon1 = New Global.System.Data.DataColumn("CodComAmmiCon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComAmmiCon1.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComAmmiCon1)
            Me.dcComAmmiCon1 = New Global.System.Data.DataColumn("ComAmmiCon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComAmmiCon1.MaxLength = 28
            MyBase.Columns.Add(Me.dcComAmmiCon1)
            ' In the triples, each AmmiCon group is three columns wide, so DatNasAmmiCon2 sits 3
            ' positions after DatNasAmmiCon1. The AmmiCon name groups are four columns wide and
            ' the CodFis groups eight, so offsets computed for one section do not carry over to
            ' another.
            Me.dcDatNasAmmiCon2 = New Global.System.Data.DataColumn("DatNasAmmiCon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatNasAmmiCon2.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasAmmiCon2)
            Me.dcCodComAmmiCon2 = New Global.System.Data.DataColumn("CodComAmmiCon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComAmmiCon2.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComAmmiCon2)
            Me.dcComAmmiCon2 = New Global.System.Data.DataColumn("ComAmmiCon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComAmmiCon2.MaxLength = 28
            MyBase.Columns.Add(Me.dcComAmmiCon2)
            Me.dcDatNasAmmiCon3 = New Global.System.Data.DataColumn("DatNasAmmiCon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatNasAmmiCon3.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasAmmiCon3)
            Me.dcCodComAmmiCon3 = New Global.System.Data.DataColumn("CodComAmmiCon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComAmmiCon3.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComAmmiCon3)
            Me.dcComAmmiCon3 = New Global.System.Data.DataColumn("ComAmmiCon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComAmmiCon3.MaxLength = 28
            MyBase.Columns.Add(Me.dcComAmmiCon3)
            Me.dcDatNasAmmiCon4 = New Global.System.Data.DataColumn("DatNasAmmiCon4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatNasAmmiCon4.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasAmmiCon4)
            Me.dcCodComAmmiCon4 = New Global.System.Data.DataColumn("CodComAmmiCon4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComAmmiCon4.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComAmmiCon4)
            Me.dcComAmmiCon4 = New Global.System.Data.DataColumn("ComAmmiCon4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComAmmiCon4.MaxLength = 28
            MyBase.Columns.Add(Me.dcComAmmiCon4)
            Me.dcDatNasAmmiCon5 = New Global.System.Data.DataColumn("DatNasAmmiCon5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatNasAmmiCon5.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasAmmiCon5)
            Me.dcCodComAmmiCon5 = New Global.System.Data.DataColumn("CodComAmmiCon5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComAmmiCon5.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComAmmiCon5)
            Me.dcComAmmiCon5 = New Global.System.Data.DataColumn("ComAmmiCon5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComAmmiCon5.MaxLength = 28
            MyBase.Columns.Add(Me.dcComAmmiCon5)
            Me.dcDatNasPresDir = New Global.System.Data.DataColumn("DatNasPresDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' PresDir and PresDual close the triples. Coll, PresComi, PresCons and PresDel have no
            ' triple at all.
            Me.dcDatNasPresDir.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasPresDir)
            Me.dcCodComPresDir = New Global.System.Data.DataColumn("CodComPresDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComPresDir.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComPresDir)
            Me.dcComPresDir = New Global.System.Data.DataColumn("ComPresDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComPresDir.MaxLength = 28
            MyBase.Columns.Add(Me.dcComPresDir)
            Me.dcDatNasPresDual = New Global.System.Data.DataColumn("DatNasPresDual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatNasPresDual.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasPresDual)
            Me.dcCodComPresDual = New Global.System.Data.DataColumn("CodComPresDual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComPresDual.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComPresDual)
            Me.dcComPresDual = New Global.System.Data.DataColumn("ComPresDual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComPresDual.MaxLength = 28
            MyBase.Columns.Add(Me.dcComPresDual)
            Me.dcProfCodComFis = New Global.System.Data.DataColumn("ProfCodComFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' ProfCodComFis to ProfEMail add eight Prof columns with lengths 4, 28, 2, 30, 5, 4, 8
            ' and 50. Only the first five carry the Fis suffix. ProfPreTel and ProfNumTel split
            ' their value like PreTel and NumTel, while ProfTelefono, added after Sys_Identity,
            ' holds 12 characters in one column.
            Me.dcProfCodComFis.MaxLength = 4
            MyBase.Columns.Add(Me.dcProfCodComFis)
            Me.dcProfComFis = New Global.System.Data.DataColumn("ProfComFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProfComFis.MaxLength = 28
            MyBase.Columns.Add(Me.dcProfComFis)
            Me.dcProfProFis = New Global.System.Data.DataColumn("ProfProFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProfProFis.MaxLength = 2
            MyBase.Columns.Add(Me.dcProfProFis)
            Me.dcProfIndFis = New Global.System.Data.DataColumn("ProfIndFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProfIndFis.MaxLength = 30
            MyBase.Columns.Add(Me.dcProfIndFis)
            Me.dcProfCapFis = New Global.System.Data.DataColumn("ProfCapFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProfCapFis.MaxLength = 5
            MyBase.Columns.Add(Me.dcProfCapFis)
            Me.dcProfPreTel = New Global.System.Data.DataColumn("ProfPreTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProfPreTel.MaxLength = 4
            MyBase.Columns.Add(Me.dcProfPreTel)
            Me.dcProfNumTel = New Global.System.Data.DataColumn("ProfNumTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProfNumTel.MaxLength = 8
            MyBase.Columns.Add(Me.dcProfNumTel)
            Me.dcProfEMail = New Global.System.Data.DataColumn("ProfEMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProfEMail.MaxLength = 50
            MyBase.Columns.Add(Me.dcProfEMail)
            ' Sys_Identity is the only Integer column and the only one whose AllowDBNull is set
            ' directly to False, so a row can never hold DBNull here. Adding a row without a value
            ' is still allowed, because AutoIncrement supplies one.
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' With seed 1 and step 1, the first row added gets 1, the second 2 and the third 3.
            ' Removing a row does not give its number back: after deleting row 2, the next new row
            ' gets 4. Sys_Identity is in no constraint, so its uniqueness depends on no code
            ' assigning values explicitly.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Telefono and ProfTelefono allow 12 characters each, the same as TelefonoAmm and the
            ' other Telefono columns in the CodFis groups.
            Me.dcTelefono.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefono)
            Me.dcProfTelefono = New Global.System.Data.DataColumn("ProfTelefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcProfTelefono.MaxLength = 12
            MyBase.Columns.Add(Me.dcProfTelefono)
            Me.dcCodFisAmm = New Global.System.Data.DataColumn("CodFisAmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' From CodFisAmm on, eight columns per group follow in the same order: CodFis,
            ' CodComRes, ComRes, PrRes, CapRes, IndRes, Telefono and EMail, with lengths 16, 4,
            ' 28, 2, 5, 30, 12 and 50. The groups run Amm, Liq, ColleLiqui1 to 5, Pres, AmmiDel,
            ' AmmiDis, AmmiCon1 to 5, PresDir and PresDel: 17 groups and 136 columns. Each
            ' column's offset from its group's CodFis column is fixed; IndRes, for example, is
            ' offset 5.
            Me.dcCodFisAmm.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisAmm)
            Me.dcCodComResAmm = New Global.System.Data.DataColumn("CodComResAmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResAmm.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResAmm)
            Me.dcComResAmm = New Global.System.Data.DataColumn("ComResAmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResAmm.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResAmm)
            Me.dcPrResAmm = New Global.System.Data.DataColumn("PrResAmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrResAmm.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResAmm)
            Me.dcCapResAmm = New Global.System.Data.DataColumn("CapResAmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResAmm.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResAmm)
            Me.dcIndResAmm = New Global.System.Data.DataColumn("IndResAmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResAmm.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResAmm)
            Me.dcTelefonoAmm = New Global.System.Data.DataColumn("TelefonoAmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoAmm.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoAmm)
            Me.dcEMailAmm = New Global.System.Data.DataColumn("EMailAmm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMailAmm.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailAmm)
            Me.dcCodFisLiq = New Global.System.Data.DataColumn("CodFisLiq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' The Liq group has the same eight columns as Amm, and CodFisLiq's 16 characters match
            ' CodFis and ProfCF, so a value that fits one fits the others.
            Me.dcCodFisLiq.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisLiq)
            Me.dcCodComResLiq = New Global.System.Data.DataColumn("CodComResLiq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResLiq.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResLiq)
            Me.dcComResLiq = New Global.System.Data.DataColumn("ComResLiq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResLiq.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResLiq)
            Me.dcPrResLiq = New Global.System.Data.DataColumn("PrResLiq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrResLiq.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResLiq)
            Me.dcCapResLiq = New Global.System.Data.DataColumn("CapResLiq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResLiq.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResLiq)
            Me.dcIndResLiq = New Global.System.Data.DataColumn("IndResLiq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResLiq.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResLiq)
            Me.dcTelefonoLiq = New Global.System.Data.DataColumn("TelefonoLiq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoLiq.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoLiq)
            Me.dcEMailLiq = New Global.System.Data.DataColumn("EMailLiq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMailLiq.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailLiq)
            Me.dcCodFisColleLiqui1 = New Global.System.Data.DataColumn("CodFisColleLiqui1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' The ColleLiqui groups 1 to 5 follow one another with nothing between them:
            ' EMailColleLiqui1 is immediately followed by CodFisColleLiqui2, and the five groups
            ' form 40 contiguous columns.
            Me.dcCodFisColleLiqui1.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisColleLiqui1)
            Me.dcCodComResColleLiqui1 = New Global.System.Data.DataColumn("CodComResColleLiqui1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResColleLiqui1.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResColleLiqui1)
            Me.dcComResColleLiqui1 = New Global.System.Data.DataColumn("ComResColleLiqui1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResColleLiqui1.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResColleLiqui1)
            Me.dcPrResColleLiqui1 = New Global.System.Data.DataColumn("PrResColleLiqui1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrResColleLiqui1.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResColleLiqui1)
            Me.dcCapResColleLiqui1 = New Global.System.Data.DataColumn("CapResColleLiqui1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResColleLiqui1.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResColleLiqui1)
            Me.dcIndResColleLiqui1 = New Global.System.Data.DataColumn("IndResColleLiqui1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResColleLiqui1.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResColleLiqui1)
            Me.dcTelefonoColleLiqui1 = New Global.System.Data.DataColumn("TelefonoColleLiqui1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoColleLiqui1.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoColleLiqui1)
            Me.dcEMailColleLiqui1 = New Global.System.Data.DataColumn("EMailColleLiqui1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMailColleLiqui1.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailColleLiqui1)
            Me.dcCodFisColleLiqui2 = New Global.System.Data.DataColumn("CodFisColleLiqui2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFisColleLiqui2.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisColleLiqui2)
            Me.dcCodComResColleLiqui2 = New Global.System.Data.DataColumn("CodComResColleLiqui2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResColleLiqui2.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResColleLiqui2)
            Me.dcComResColleLiqui2 = New Global.System.Data.DataColumn("ComResColleLiqui2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResColleLiqui2.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResColleLiqui2)
            Me.dcPrResColleLiqui2 = New Global.System.Data.DataColumn("PrResColleLiqui2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrResColleLiqui2.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResColleLiqui2)
            Me.dcCapResColleLiqui2 = New Global.System.Data.DataColumn("CapResColleLiqui2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResColleLiqui2.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResColleLiqui2)
            Me.dcIndResColleLiqui2 = New Global.System.Data.DataColumn("IndResColleLiqui2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResColleLiqui2.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResColleLiqui2)
            Me.dcTelefonoColleLiqui2 = New Global.System.Data.DataColumn("TelefonoColleLiqui2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoColleLiqui2.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoColleLiqui2)
            Me.dcEMailColleLiqui2 = New Global.System.Data.DataColumn("EMailColleLiqui2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMailColleLiqui2.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailColleLiqui2)
            Me.dcCodFisColleLiqui3 = New Global.System.Data.DataColumn("CodFisColleLiqui3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFisColleLiqui3.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisColleLiqui3)
            Me.dcCodComResColleLiqui3 = New Global.System.Data.DataColumn("CodComResColleLiqui3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResColleLiqui3.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResColleLiqui3)
            Me.dcComResColleLiqui3 = New Global.System.Data.DataColumn("ComResColleLiqui3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResColleLiqui3.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResColleLiqui3)
            Me.dcPrResColleLiqui3 = New Global.System.Data.DataColumn("PrResColleLiqui3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrResColleLiqui3.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResColleLiqui3)
            Me.dcCapResColleLiqui3 = New Global.System.Data.DataColumn("CapResColleLiqui3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResColleLiqui3.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResColleLiqui3)
            Me.dcIndResColleLiqui3 = New Global.System.Data.DataColumn("IndResColleLiqui3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResColleLiqui3.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResColleLiqui3)
            Me.dcTelefonoColleLiqui3 = New Global.System.Data.DataColumn("TelefonoColleLiqui3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoColleLiqui3.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoColleLiqui3)
            Me.dcEMailColleLiqui3 = New Global.System.Data.DataColumn("EMailColleLiqui3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMailColleLiqui3.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailColleLiqui3)
            Me.dcCodFisColleLiqui4 = New Global.System.Data.DataColumn("CodFisColleLiqui4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFisColleLiqui4.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisColleLiqui4)
            Me.dcCodComResColleLiqui4 = New Global.System.Data.DataColumn("CodComResColleLiqui4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResColleLiqui4.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResColleLiqui4)
            Me.dcComResColleLiqui4 = New Global.System.Data.DataColumn("ComResColleLiqui4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResColleLiqui4.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResColleLiqui4)
            Me.dcPrResColleLiqui4 = New Global.System.Data.DataColumn("PrResColleLiqui4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrResColleLiqui4.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResColleLiqui4)
            Me.dcCapResColleLiqui4 = New Global.System.Data.DataColumn("CapResColleLiqui4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResColleLiqui4.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResColleLiqui4)
            Me.dcIndResColleLiqui4 = New Global.System.Data.DataColumn("IndResColleLiqui4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResColleLiqui4.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResColleLiqui4)
            Me.dcTelefonoColleLiqui4 = New Global.System.Data.DataColumn("TelefonoColleLiqui4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoColleLiqui4.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoColleLiqui4)
            Me.dcEMailColleLiqui4 = New Global.System.Data.DataColumn("EMailColleLiqui4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMailColleLiqui4.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailColleLiqui4)
            Me.dcCodFisColleLiqui5 = New Global.System.Data.DataColumn("CodFisColleLiqui5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' CodFisColleLiqui5 sits 32 positions after CodFisColleLiqui1, that is 8 × (5 − 1),
            ' and its EMail column, seven further on, closes the ColleLiqui run before the Pres
            ' group starts.
            Me.dcCodFisColleLiqui5.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisColleLiqui5)
            Me.dcCodComResColleLiqui5 = New Global.System.Data.DataColumn("CodComResColleLiqui5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResColleLiqui5.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResColleLiqui5)
            Me.dcComResColleLiqui5 = New Global.System.Data.DataColumn("ComResColleLiqui5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResColleLiqui5.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResColleLiqui5)
            Me.dcPrResColleLiqui5 = New Global.System.Data.DataColumn("PrResColleLiqui5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrResColleLiqui5.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResColleLiqui5)
            Me.dcCapResColleLiqui5 = New Global.System.Data.DataColumn("CapResColleLiqui5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResColleLiqui5.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResColleLiqui5)
            Me.dcIndResColleLiqui5 = New Global.System.Data.DataColumn("IndResColleLiqui5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResColleLiqui5.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResColleLiqui5)
            Me.dcTelefonoColleLiqui5 = New Global.System.Data.DataColumn("TelefonoColleLiqui5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoColleLiqui5.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoColleLiqui5)
            Me.dcEMailColleLiqui5 = New Global.System.Data.DataColumn("EMailColleLiqui5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMailColleLiqui5.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailColleLiqui5)
            Me.dcCodFisPres = New Global.System.Data.DataColumn("CodFisPres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' In this group every column carries the full Pres suffix, unlike the DatNasPre column
            ' of the triples, so names built as prefix & "Pres" work for all eight columns here.
            Me.dcCodFisPres.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisPres)
            Me.dcCodComResPres = New Global.System.Data.DataColumn("CodComResPres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResPres.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResPres)
            Me.dcComResPres = New Global.System.Data.DataColumn("ComResPres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResPres.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResPres)
            Me.dcPrResPres = New Global.System.Data.DataColumn("PrResPres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrResPres.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResPres)
            Me.dcCapResPres = New Global.System.Data.DataColumn("CapResPres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResPres.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResPres)
            Me.dcIndResPres = New Global.System.Data.DataColumn("IndResPres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResPres.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResPres)
            Me.dcTelefonoPres = New Global.System.Data.DataColumn("TelefonoPres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoPres.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoPres)
            Me.dcEMailPres = New Global.System.Data.DataColumn("EMailPres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMailPres.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailPres)
            Me.dcCodFisAmmiDel = New Global.System.Data.DataColumn("CodFisAmmiDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' This group uses AmmiDel in all eight names, matching the name group above and
            ' differing from the AmmDel triple.
            Me.dcCodFisAmmiDel.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisAmmiDel)
            Me.dcCodComResAmmiDel = New Global.System.Data.DataColumn("CodComResAmmiDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResAmmiDel.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResAmmiDel)
            Me.dcComResAmmiDel = New Global.System.Data.DataColumn("ComResAmmiDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResAmmiDel.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResAmmiDel)
            Me.dcPrResAmmiDel = New Global.System.Data.DataColumn("PrResAmmiDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrResAmmiDel.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResAmmiDel)
            Me.dcCapResAmmiDel = New Global.System.Data.DataColumn("CapResAmmiDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResAmmiDel.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResAmmiDel)
            Me.dcIndResAmmiDel = New Global.System.Data.DataColumn("IndResAmmiDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResAmmiDel.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResAmmiDel)
            Me.dcTelefonoAmmiDel = New Global.System.Data.DataColumn("TelefonoAmmiDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoAmmiDel.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoAmmiDel)
            Me.dcEMailAmmiDel = New Global.System.Data.DataColumn("EMailAmmiDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMailAmmiDel.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailAmmiDel)
            Me.dcCodFisAmmiDis = New Global.System.Data.DataColumn("CodFisAmmiDis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' AmmiDis has a full eight-column group here even though its name group had no flag,
            ' so flag presence says nothing about which other columns a group has.
            Me.dcCodFisAmmiDis.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisAmmiDis)
            Me.dcCodComResAmmiDis = New Global.System.Data.DataColumn("CodComResAmmiDis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResAmmiDis.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResAmmiDis)
            Me.dcComResAmmiDis = New Global.System.Data.DataColumn("ComResAmmiDis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResAmmiDis.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResAmmiDis)
            Me.dcPrResAmmiDis = New Global.System.Data.DataColumn("PrResAmmiDis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrResAmmiDis.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResAmmiDis)
            Me.dcCapResAmmiDis = New Global.System.Data.DataColumn("CapResAmmiDis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResAmmiDis.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResAmmiDis)
            Me.dcIndResAmmiDis = New Global.System.Data.DataColumn("IndResAmmiDis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResAmmiDis.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResAmmiDis)
            Me.dcTelefonoAmmiDis = New Global.System.Data.DataColumn("TelefonoAmmiDis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoAmmiDis.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoAmmiDis)
            Me.dcEMailAmmiDis = New Global.System.Data.DataColumn("EMailAmmiDis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMailAmmiDis.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailAmmiDis)
            Me.dcCodFisAmmiCon1 = New Global.System.Data.DataColumn("CodFisAmmiCon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' The AmmiCon groups 1 to 5 are contiguous, 40 columns in all. Each name is built from
            ' the column prefix and the group number, so "PrResAmmiCon" & 3 names the PrRes column
            ' of the third group.
            Me.dcCodFisAmmiCon1.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisAmmiCon1)
            Me.dcCodComResAmmiCon1 = New Global.System.Data.DataColumn("CodComResAmmiCon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResAmmiCon1.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResAmmiCon1)
            Me.dcComResAmmiCon1 = New Global.System.Data.DataColumn("ComResAmmiCon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResAmmiCon1.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResAmmiCon1)
            Me.dcPrResAmmiCon1 = New Global.System.Data.DataColumn("PrResAmmiCon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrResAmmiCon1.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResAmmiCon1)
            Me.dcCapResAmmiCon1 = New Global.System.Data.DataColumn("CapResAmmiCon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResAmmiCon1.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResAmmiCon1)
            Me.dcIndResAmmiCon1 = New Global.System.Data.DataColumn("IndResAmmiCon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResAmmiCon1.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResAmmiCon1)
            Me.dcTelefonoAmmiCon1 = New Global.System.Data.DataColumn("TelefonoAmmiCon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoAmmiCon1.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoAmmiCon1)
            Me.dcEMailAmmiCon1 = New Global.System.Data.DataColumn("EMailAmmiCon1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMailAmmiCon1.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailAmmiCon1)
            Me.dcCodFisAmmiCon2 = New Global.System.Data.DataColumn("CodFisAmmiCon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Because every CodFis group is eight columns, the CodFis column of AmmiCon n sits 8 ×
            ' (n − 1) positions after CodFisAmmiCon1; for n = 2 that is 8 positions, which is the
            ' column added here.
            Me.dcCodFisAmmiCon2.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisAmmiCon2)
            Me.dcCodComResAmmiCon2 = New Global.System.Data.DataColumn("CodComResAmmiCon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResAmmiCon2.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResAmmiCon2)
            Me.dcComResAmmiCon2 = New Global.System.Data.DataColumn("ComResAmmiCon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResAmmiCon2.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResAmmiCon2)
            Me.dcPrResAmmiCon2 = New Global.System.Data.DataColumn("PrResAmmiCon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrResAmmiCon2.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResAmmiCon2)
            Me.dcCapResAmmiCon2 = New Global.System.Data.DataColumn("CapResAmmiCon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResAmmiCon2.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResAmmiCon2)
            Me.dcIndResAmmiCon2 = New Global.System.Data.DataColumn("IndResAmmiCon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResAmmiCon2.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResAmmiCon2)
            Me.dcTelefonoAmmiCon2 = New Global.System.Data.DataColumn("TelefonoAmmiCon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoAmmiCon2.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoAmmiCon2)
            Me.dcEMailAmmiCon2 = New Global.System.Data.DataColumn("EMailAmmiCon2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMailAmmiCon2.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailAmmiCon2)
            Me.dcCodFisAmmiCon3 = New Global.System.Data.DataColumn("CodFisAmmiCon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFisAmmiCon3.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisAmmiCon3)
            Me.dcCodComResAmmiCon3 = New Global.System.Data.DataColumn("CodComResAmmiCon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResAmmiCon3.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResAmmiCon3)
            Me.dcComResAmmiCon3 = New Global.System.Data.DataColumn("ComResAmmiCon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResAmmiCon3.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResAmmiCon3)
            Me.dcPrResAmmiCon3 = New Global.System.Data.DataColumn("PrResAmmiCon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrResAmmiCon3.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResAmmiCon3)
            Me.dcCapResAmmiCon3 = New Global.System.Data.DataColumn("CapResAmmiCon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResAmmiCon3.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResAmmiCon3)
            Me.dcIndResAmmiCon3 = New Global.System.Data.DataColumn("IndResAmmiCon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResAmmiCon3.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResAmmiCon3)
            Me.dcTelefonoAmmiCon3 = New Global.System.Data.DataColumn("TelefonoAmmiCon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoAmmiCon3.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoAmmiCon3)
            Me.dcEMailAmmiCon3 = New Global.System.Data.DataColumn("EMailAmmiCon3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMailAmmiCon3.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailAmmiCon3)
            Me.dcCodFisAmmiCon4 = New Global.System.Data.DataColumn("CodFisAmmiCon4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFisAmmiCon4.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisAmmiCon4)
            Me.dcCodComResAmmiCon4 = New Global.System.Data.DataColumn("CodComResAmmiCon4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResAmmiCon4.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResAmmiCon4)
            Me.dcComResAmmiCon4 = New Global.System.Data.DataColumn("ComResAmmiCon4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResAmmiCon4.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResAmmiCon4)
            Me.dcPrResAmmiCon4 = New Global.System.Data.DataColumn("PrResAmmiCon4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrResAmmiCon4.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResAmmiCon4)
            Me.dcCapResAmmiCon4 = New Global.System.Data.DataColumn("CapResAmmiCon4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResAmmiCon4.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResAmmiCon4)
            Me.dcIndResAmmiCon4 = New Global.System.Data.DataColumn("IndResAmmiCon4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResAmmiCon4.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResAmmiCon4)
            Me.dcTelefonoAmmiCon4 = New Global.System.Data.DataColumn("TelefonoAmmiCon4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoAmmiCon4.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoAmmiCon4)
            Me.dcEMailAmmiCon4 = New Global.System.Data.DataColumn("EMailAmmiCon4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMailAmmiCon4.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailAmmiCon4)
            Me.dcCodFisAmmiCon5 = New Global.System.Data.DataColumn("CodFisAmmiCon5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' CodFisAmmiCon5 is 32 positions after CodFisAmmiCon1. EMailAmmiCon5, seven columns
            ' later, ends the AmmiCon run, and the PresDir group starts right after it.
            Me.dcCodFisAmmiCon5.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisAmmiCon5)
            Me.dcCodComResAmmiCon5 = New Global.System.Data.DataColumn("CodComResAmmiCon5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResAmmiCon5.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResAmmiCon5)
            Me.dcComResAmmiCon5 = New Global.System.Data.DataColumn("ComResAmmiCon5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResAmmiCon5.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResAmmiCon5)
            Me.dcPrResAmmiCon5 = New Global.System.Data.DataColumn("PrResAmmiCon5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrResAmmiCon5.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResAmmiCon5)
            Me.dcCapResAmmiCon5 = New Global.System.Data.DataColumn("CapResAmmiCon5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResAmmiCon5.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResAmmiCon5)
            Me.dcIndResAmmiCon5 = New Global.System.Data.DataColumn("IndResAmmiCon5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResAmmiCon5.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResAmmiCon5)
            Me.dcTelefonoAmmiCon5 = New Global.System.Data.DataColumn("TelefonoAmmiCon5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoAmmiCon5.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoAmmiCon5)
            Me.dcEMailAmmiCon5 = New Global.System.Data.DataColumn("EMailAmmiCon5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMailAmmiCon5.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailAmmiCon5)
            Me.dcCodFisPresDir = New Global.System.Data.DataColumn("CodFisPresDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' PresDir has a CodFis group and a triple but no CodAna column, so of the names in its
            ' Cogn/Nome group only CognPresDir and NomePresDir exist.
            Me.dcCodFisPresDir.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisPresDir)
            Me.dcCodComResPresDir = New Global.System.Data.DataColumn("CodComResPresDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResPresDir.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResPresDir)
            Me.dcComResPresDir = New Global.System.Data.DataColumn("ComResPresDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResPresDir.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResPresDir)
            Me.dcPrResPresDir = New Global.System.Data.DataColumn("PrResPresDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrResPresDir.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResPresDir)
            Me.dcCapResPresDir = New Global.System.Data.DataColumn("CapResPresDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResPresDir.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResPresDir)
            Me.dcIndResPresDir = New Global.System.Data.DataColumn("IndResPresDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResPresDir.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResPresDir)
            Me.dcTelefonoPresDir = New Global.System.Data.DataColumn("TelefonoPresDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoPresDir.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoPresDir)
            Me.dcEMailPresDir = New Global.System.Data.DataColumn("EMailPresDir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMailPresDir.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailPresDir)
            Me.dcCodFisPresDel = New Global.System.Data.DataColumn("CodFisPresDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' PresDel is the last CodFis group and, unlike PresDir, has no DatNas triple;
            ' EMailPresDel is the last column of any group.
            Me.dcCodFisPresDel.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisPresDel)
            Me.dcCodComResPresDel = New Global.System.Data.DataColumn("CodComResPresDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodComResPresDel.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResPresDel)
            Me.dcComResPresDel = New Global.System.Data.DataColumn("ComResPresDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComResPresDel.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResPresDel)
            Me.dcPrResPresDel = New Global.System.Data.DataColumn("PrResPresDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcPrResPresDel.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResPresDel)
            Me.dcCapResPresDel = New Global.System.Data.DataColumn("CapResPresDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCapResPresDel.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResPresDel)
            Me.dcIndResPresDel = New Global.System.Data.DataColumn("IndResPresDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcIndResPresDel.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResPresDel)
            Me.dcTelefonoPresDel = New Global.System.Data.DataColumn("TelefonoPresDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcTelefonoPresDel.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoPresDel)
            Me.dcEMailPresDel = New Global.System.Data.DataColumn("EMailPresDel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcEMailPresDel.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailPresDel)
            ' InsManProf is Short, and together with DataUltimoPeriodo it comes after every group.
            ' A column added at the end of this method leaves all earlier positions unchanged,
            ' whereas one added earlier shifts these two as well.
            Me.dcInsManProf = New Global.System.Data.DataColumn("InsManProf", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcInsManProf)
            Me.dcDataUltimoPeriodo = New Global.System.Data.DataColumn("DataUltimoPeriodo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' DataUltimoPeriodo allows 8 characters like the other Data columns, so a longer value
            ' fails on assignment.
            Me.dcDataUltimoPeriodo.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataUltimoPeriodo)

            ' The constraint named UqcBIL_001 covers only KeyDic, and passing True makes it the
            ' table's primary key, so KeyDic becomes unique and non-null. Adding a second row with
            ' KeyDic "0001" when one already exists raises ConstraintException, and a row with
            ' DBNull in KeyDic raises NoNullAllowedException. Rows.Find with one value searches on
            ' this key. Adding another constraint with the same name to this table throws
            ' DuplicateNameException. While EnforceConstraints is False on the DataSet, these
            ' checks are deferred until it is set back to True.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("UqcBIL_001", New Global.System.Data.DataColumn() {Me.dcKeyDic}, True))

        End Sub


    End Class


End Class
