' Defines the full column layout of the _BIL_301 table nested in the dsTraBIL_Dichiarazione
' dataset. InitClass creates 409 typed DataColumn objects, stores each one in its dc field and
' appends it to Columns, so ordinals run from 0 for FLAG to 408 for DataUltimoPeriodo. Seventeen
' columns carry a "PK" entry in ExtendedProperties. The table's enforced primary key is instead a
' UniqueConstraint over KeyDic and Sys_NumArc, added as the very last step because it can only
' name columns already in the collection. Sys_Identity numbers new rows itself, while Sys_NumDic
' and the two key columns must be filled by the caller before a row is added.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    Partial Public Class _BIL_301DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Builds every column of the table in a fixed order. A column's Ordinal is bridator position in
        ''' this list, so ItemArray positions and any lookup by index depend on it. Inserting a
        ''' column in the middle shifts every later ordinal by one. The method must run once per
        ''' instance. A second call throws DuplicateNameException at the first Columns.Add, after
        ''' dcFLAG has already been replaced. Every column is created with no expression, so none is
        ''' computed. Each uses MappingType.Element, so WriteXml writes it as a child element and
        ''' leaves out null values. String columns enforce MaxLength when a value is assigned: a
        ''' longer string throws ArgumentException and is never cut short, so callers must trim
        ''' first. Apart from Sys_Identity, Sys_NumDic and the two key columns, every column accepts
        ''' DBNull.
        ''' </summary>
        Private Sub InitClass()
            ' FLAG holds a single character. A longer value throws on assignment rather than
            ' keeping bridator first character.
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            ' The collection is empty at this point, so FLAG takes ordinal 0, and every later Add
            ' takes the next free ordinal. A DataColumn can belong to only one table, so adding
            ' any of these dc fields to another DataTable throws ArgumentException while it is
            ' still attached here.
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            ' DatVar accepts at most 6 characters, while DatVarOmn, DatVarAmm and Var_Data accept
            ' 8. Copying an 8-character value from one of those columns into DatVar throws rather
            ' than fitting.
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            ' OraVar accepts 4 characters, while OraVarOmn, OraVarAmm and Var_Ora accept 6, so
            ' values moved between these columns need the same length care as the DatVar group.
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            ' FlagEdit, like FLAG and the other one-character columns, takes an empty string,
            ' DBNull or exactly one character. A two-character value throws.
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcKeyDic = New DataColumn("KeyDic", GetType(String), Nothing, MappingType.Element)
            Me.dcKeyDic.MaxLength = 4
            ' ExtendedProperties is a plain key/value collection. Adding the "PK" key a second
            ' time to the same column throws ArgumentException, and ADO.NET itself enforces
            ' nothing because of this marker. KeyDic is the only column that is both marked "PK"
            ' here and part of the UniqueConstraint built at the end, which is what makes it
            ' non-null and unique together with Sys_NumArc.
            Me.dcKeyDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKeyDic)
            Me.dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(String), Nothing, MappingType.Element)
            ' KeyRagSoc allows 40 characters, matching IndLeg, SocDir and Estero. It is marked
            ' "PK" but stays nullable, because only the final constraint changes AllowDBNull.
            Me.dcKeyRagSoc.MaxLength = 40
            Me.dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKeyRagSoc)
            Me.dcKeyCodFis = New DataColumn("KeyCodFis", GetType(String), Nothing, MappingType.Element)
            ' KeyCodFis allows 17 characters, one more than CodFis, ProfCF and the CodFis* columns
            ' (16 each). A full 17-character KeyCodFis value cannot be copied into any of them
            ' without trimming first.
            Me.dcKeyCodFis.MaxLength = 17
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcKeyCodFis)
            Me.dcTipoSoc = New DataColumn("TipoSoc", GetType(Short), Nothing, MappingType.Element)
            ' TipoSoc is the first Short column marked "PK". Short columns hold -32768 to 32767,
            ' so assigning 40000 throws, while an Integer such as 5 is converted to Int16 on
            ' assignment. MaxLength does not apply to non-string columns, which is why none is
            ' set.
            Me.dcTipoSoc.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcTipoSoc)
            Me.dcParIva = New DataColumn("ParIva", GetType(String), Nothing, MappingType.Element)
            ' ParIva allows 11 characters. Because it is a String, leading zeros in a value such
            ' as 01234567890 are kept as typed instead of being dropped as a number would drop
            ' them.
            Me.dcParIva.MaxLength = 11
            Me.Columns.Add(Me.dcParIva)
            Me.dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            Me.Columns.Add(Me.dcCodFis)
            Me.dcSubIns = New DataColumn("SubIns", GetType(String), Nothing, MappingType.Element)
            ' SubIns is another one-character column, at ordinal 10.
            Me.dcSubIns.MaxLength = 1
            Me.Columns.Add(Me.dcSubIns)
            Me.dcDenom1 = New DataColumn("Denom1", GetType(String), Nothing, MappingType.Element)
            ' Denom1 and the following Filler01 both allow 60 characters, so a value valid in one
            ' always fits the other.
            Me.dcDenom1.MaxLength = 60
            Me.Columns.Add(Me.dcDenom1)
            Me.dcFiller01 = New DataColumn("Filler01", GetType(String), Nothing, MappingType.Element)
            ' Filler01 sits between Denom1 (11) and ReddIrap (13). Removing it would move ReddIrap
            ' and every later column down by one ordinal, even if no code reads the filler by
            ' name.
            Me.dcFiller01.MaxLength = 60
            Me.Columns.Add(Me.dcFiller01)
            Me.dcReddIrap = New DataColumn("ReddIrap", GetType(Short), Nothing, MappingType.Element)
            ' ReddIrap starts a run of Short columns marked "PK" at ordinals 13 to 17. The same
            ' Int16 range rules apply to each of them.
            Me.dcReddIrap.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcReddIrap)
            Me.dcTipoDich = New DataColumn("TipoDich", GetType(Short), Nothing, MappingType.Element)
            ' TipoDich, TipoDichIrap, TipoDichCNM and TipoDichSemp770 are separate Short columns.
            ' A value in one is not mirrored into the others by anything in this table.
            Me.dcTipoDich.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcTipoDich)
            Me.dcTipoDichIrap = New DataColumn("TipoDichIrap", GetType(Short), Nothing, MappingType.Element)
            ' TipoDichIrap is at ordinal 15. Its companion PrgTipoDichIrap is at ordinal 23, so
            ' code pairing the two by position must use these indexes.
            Me.dcTipoDichIrap.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcTipoDichIrap)
            Me.dcTipoDichCNM = New DataColumn("TipoDichCNM", GetType(Short), Nothing, MappingType.Element)
            ' TipoDichCNM is at ordinal 16, and PrgTipoDichCNM is at ordinal 22.
            Me.dcTipoDichCNM.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcTipoDichCNM)
            Me.dcTipoDichSemp770 = New DataColumn("TipoDichSemp770", GetType(Short), Nothing, MappingType.Element)
            Me.dcTipoDichSemp770.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcTipoDichSemp770)
            Me.dcCorrIntParz770 = New DataColumn("CorrIntParz770", GetType(String), Nothing, MappingType.Element)
            Me.dcCorrIntParz770.MaxLength = 1
            ' CorrIntParz770 is a one-character String marked "PK", unlike the Short-typed Tipo
            ' columns around it. Comparisons in Select filters on it are string comparisons.
            Me.dcCorrIntParz770.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcCorrIntParz770)
            Me.dcImpDal = New DataColumn("ImpDal", GetType(String), Nothing, MappingType.Element)
            Me.dcImpDal.MaxLength = 8
            ' ImpDal and ImpAl are 8-character Strings, so DataView sorts and Select comparisons
            ' on them are textual. For example, "10" sorts before "9" because characters are
            ' compared left to right.
            Me.dcImpDal.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcImpDal)
            Me.dcImpAl = New DataColumn("ImpAl", GetType(String), Nothing, MappingType.Element)
            Me.dcImpAl.MaxLength = 8
            ' ImpAl, at ordinal 20, shares ImpDal's length and type. A range test written as
            ' ImpDal <= x AND ImpAl >= x therefore compares strings, not numbers.
            Me.dcImpAl.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcImpAl)
            Me.dcSimulazione = New DataColumn("Simulazione", GetType(String), Nothing, MappingType.Element)
            Me.dcSimulazione.MaxLength = 1
            ' Simulazione is the last one-character String marked "PK". Like the other marked
            ' columns, it still accepts DBNull.
            Me.dcSimulazione.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcSimulazione)
            Me.dcPrgTipoDichCNM = New DataColumn("PrgTipoDichCNM", GetType(Short), Nothing, MappingType.Element)
            ' PrgTipoDichCNM, PrgTipoDichIrap and PrgTipoDichRed take ordinals 22 to 24. All three
            ' are Short and marked "PK".
            Me.dcPrgTipoDichCNM.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcPrgTipoDichCNM)
            Me.dcPrgTipoDichIrap = New DataColumn("PrgTipoDichIrap", GetType(Short), Nothing, MappingType.Element)
            Me.dcPrgTipoDichIrap.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcPrgTipoDichIrap)
            Me.dcPrgTipoDichRed = New DataColumn("PrgTipoDichRed", GetType(Short), Nothing, MappingType.Element)
            ' PrgTipoDichRed has no matching TipoDichRed column in this table. The nearest Short
            ' columns are TipoDich (14) and the other Prg columns.
            Me.dcPrgTipoDichRed.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcPrgTipoDichRed)
            Me.dcDatVarOmn = New DataColumn("DatVarOmn", GetType(String), Nothing, MappingType.Element)
            ' DatVarOmn allows 8 characters, two more than DatVar. The pair DatVarOmn and
            ' OraVarOmn (8 and 6) has the same lengths as DatVarAmm/OraVarAmm and
            ' Var_Data/Var_Ora.
            Me.dcDatVarOmn.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarOmn)
            Me.dcOraVarOmn = New DataColumn("OraVarOmn", GetType(String), Nothing, MappingType.Element)
            Me.dcOraVarOmn.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarOmn)
            Me.dcCodAnag = New DataColumn("CodAnag", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnag.MaxLength = 12
            ' CodAnag allows 12 characters, the same as every CodAna* column and ProfCodAnaInt. It
            ' is the seventeenth and last column given the "PK" marker.
            Me.dcCodAnag.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcCodAnag)
            Me.dcNoGestAnag = New DataColumn("NoGestAnag", GetType(String), Nothing, MappingType.Element)
            ' NoGestAnag is a one-character column at ordinal 28, directly after CodAnag.
            Me.dcNoGestAnag.MaxLength = 1
            Me.Columns.Add(Me.dcNoGestAnag)
            Me.dcCodComLeg = New DataColumn("CodComLeg", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComLeg.MaxLength = 4
            Me.Columns.Add(Me.dcCodComLeg)
            Me.dcComLeg = New DataColumn("ComLeg", GetType(String), Nothing, MappingType.Element)
            Me.dcComLeg.MaxLength = 28
            Me.Columns.Add(Me.dcComLeg)
            Me.dcProLeg = New DataColumn("ProLeg", GetType(String), Nothing, MappingType.Element)
            Me.dcProLeg.MaxLength = 2
            Me.Columns.Add(Me.dcProLeg)
            Me.dcIndLeg = New DataColumn("IndLeg", GetType(String), Nothing, MappingType.Element)
            ' IndLeg allows 40 characters, while ProfIndFis and every IndRes* column allow only
            ' 30. Copying a 35-character IndLeg value into one of those throws.
            Me.dcIndLeg.MaxLength = 40
            Me.Columns.Add(Me.dcIndLeg)
            Me.dcCapLeg = New DataColumn("CapLeg", GetType(String), Nothing, MappingType.Element)
            ' CapLeg is a five-character String. A value such as 00123 keeps its leading zeros,
            ' and the same length is used by ProfCapFis and every CapRes* column.
            Me.dcCapLeg.MaxLength = 5
            Me.Columns.Add(Me.dcCapLeg)
            Me.dcPreTel = New DataColumn("PreTel", GetType(String), Nothing, MappingType.Element)
            ' PreTel (4) and NumTel (8) together span 12 characters, the same MaxLength as
            ' Telefono and every Telefono* column. Joining the two values fits those columns
            ' exactly.
            Me.dcPreTel.MaxLength = 4
            Me.Columns.Add(Me.dcPreTel)
            Me.dcNumTel = New DataColumn("NumTel", GetType(String), Nothing, MappingType.Element)
            Me.dcNumTel.MaxLength = 8
            Me.Columns.Add(Me.dcNumTel)
            Me.dcCodPro1 = New DataColumn("CodPro1", GetType(String), Nothing, MappingType.Element)
            ' CodPro1 (2), DesPro1 (20) and NumRea1 (7) have the same lengths as CodPro2, DesPro2
            ' and NumRea2 at ordinals 132 to 134, and as SiglaProvincia/DesProvincia for the first
            ' two.
            Me.dcCodPro1.MaxLength = 2
            Me.Columns.Add(Me.dcCodPro1)
            Me.dcDesPro1 = New DataColumn("DesPro1", GetType(String), Nothing, MappingType.Element)
            Me.dcDesPro1.MaxLength = 20
            Me.Columns.Add(Me.dcDesPro1)
            Me.dcNumRea1 = New DataColumn("NumRea1", GetType(String), Nothing, MappingType.Element)
            Me.dcNumRea1.MaxLength = 7
            Me.Columns.Add(Me.dcNumRea1)
            Me.dcCapSocEuro = New DataColumn("CapSocEuro", GetType(Decimal), Nothing, MappingType.Element)
            ' CapSocEuro, NumAzioni and CapVersEuro are Decimal, at ordinals 39, 40 and 42.
            ' SotCapitale at 41 is a String, so ItemArray code must not treat 39 to 42 as one
            ' numeric run. DataColumn enforces no scale or precision on Decimal values.
            Me.Columns.Add(Me.dcCapSocEuro)
            Me.dcNumAzioni = New DataColumn("NumAzioni", GetType(Decimal), Nothing, MappingType.Element)
            ' NumAzioni is Decimal rather than an integer type, so fractional values are accepted
            ' and stored unchanged.
            Me.Columns.Add(Me.dcNumAzioni)
            Me.dcSotCapitale = New DataColumn("SotCapitale", GetType(String), Nothing, MappingType.Element)
            Me.dcSotCapitale.MaxLength = 8
            ' SotCapitale is an 8-character String placed between two Decimal columns. Assigning a
            ' number to it stores its string conversion, which must still fit 8 characters.
            Me.Columns.Add(Me.dcSotCapitale)
            Me.dcCapVersEuro = New DataColumn("CapVersEuro", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcCapVersEuro)
            Me.dcComCamCom = New DataColumn("ComCamCom", GetType(String), Nothing, MappingType.Element)
            ' ComCamCom allows 32 characters, four more than the 28 used by ComLeg and the other
            ' Com* columns. A full ComCamCom value may not fit those.
            Me.dcComCamCom.MaxLength = 32
            Me.Columns.Add(Me.dcComCamCom)
            Me.dcNomeTrib = New DataColumn("NomeTrib", GetType(String), Nothing, MappingType.Element)
            ' NomeTrib allows 28 characters, the same as ComLeg.
            Me.dcNomeTrib.MaxLength = 28
            Me.Columns.Add(Me.dcNomeTrib)
            Me.dcQuotaBorsa = New DataColumn("QuotaBorsa", GetType(String), Nothing, MappingType.Element)
            Me.dcQuotaBorsa.MaxLength = 1
            Me.Columns.Add(Me.dcQuotaBorsa)
            Me.dcAlboCooperativo = New DataColumn("AlboCooperativo", GetType(String), Nothing, MappingType.Element)
            ' AlboCooperativo allows 10 characters, the same as NumeroAlbo and Var_SiglaOp.
            Me.dcAlboCooperativo.MaxLength = 10
            Me.Columns.Add(Me.dcAlboCooperativo)
            Me.dcSocDir = New DataColumn("SocDir", GetType(String), Nothing, MappingType.Element)
            Me.dcSocDir.MaxLength = 40
            Me.Columns.Add(Me.dcSocDir)
            Me.dcCodiceAtti = New DataColumn("CodiceAtti", GetType(String), Nothing, MappingType.Element)
            ' CodiceAtti (6) and DescrAtt (60) sit at ordinals 48 and 49.
            Me.dcCodiceAtti.MaxLength = 6
            Me.Columns.Add(Me.dcCodiceAtti)
            Me.dcDescrAtt = New DataColumn("DescrAtt", GetType(String), Nothing, MappingType.Element)
            Me.dcDescrAtt.MaxLength = 60
            Me.Columns.Add(Me.dcDescrAtt)
            Me.dcDenomCapo = New DataColumn("DenomCapo", GetType(String), Nothing, MappingType.Element)
            ' DenomCapo allows 60 characters, matching Denom1, DescrAtt, DesUfficio and the
            ' ConformitaDes* columns.
            Me.dcDenomCapo.MaxLength = 60
            Me.Columns.Add(Me.dcDenomCapo)
            Me.dcCodEst = New DataColumn("CodEst", GetType(String), Nothing, MappingType.Element)
            ' CodEst is a three-character column, the same length as CodUfficio and CodiceValuta.
            ' Estero after it allows 40.
            Me.dcCodEst.MaxLength = 3
            Me.Columns.Add(Me.dcCodEst)
            Me.dcEstero = New DataColumn("Estero", GetType(String), Nothing, MappingType.Element)
            Me.dcEstero.MaxLength = 40
            Me.Columns.Add(Me.dcEstero)
            ' IndicazioneXBRL is a Short column with no "PK" marker. From here on, none of the
            ' Short, Long or Decimal columns is marked.
            Me.dcIndicazioneXBRL = New DataColumn("IndicazioneXBRL", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcIndicazioneXBRL)
            Me.dcSocLiquida = New DataColumn("SocLiquida", GetType(String), Nothing, MappingType.Element)
            ' SocLiquida and SocUnico are one-character columns at ordinals 54 and 55.
            Me.dcSocLiquida.MaxLength = 1
            Me.Columns.Add(Me.dcSocLiquida)
            Me.dcSocUnico = New DataColumn("SocUnico", GetType(String), Nothing, MappingType.Element)
            Me.dcSocUnico.MaxLength = 1
            Me.Columns.Add(Me.dcSocUnico)
            Me.dcFiller02 = New DataColumn("Filler02", GetType(String), Nothing, MappingType.Element)
            ' Filler02 through Filler12 are eleven 12-character Strings at ordinals 56 to 66. They
            ' keep the positions of the columns that follow, so removing any one of them shifts
            ' EMail and everything after it.
            Me.dcFiller02.MaxLength = 12
            Me.Columns.Add(Me.dcFiller02)
            Me.dcFiller03 = New DataColumn("Filler03", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller03.MaxLength = 12
            Me.Columns.Add(Me.dcFiller03)
            Me.dcFiller04 = New DataColumn("Filler04", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller04.MaxLength = 12
            Me.Columns.Add(Me.dcFiller04)
            Me.dcFiller05 = New DataColumn("Filler05", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller05.MaxLength = 12
            Me.Columns.Add(Me.dcFiller05)
            Me.dcFiller06 = New DataColumn("Filler06", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller06.MaxLength = 12
            Me.Columns.Add(Me.dcFiller06)
            Me.dcFiller07 = New DataColumn("Filler07", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller07.MaxLength = 12
            Me.Columns.Add(Me.dcFiller07)
            Me.dcFiller08 = New DataColumn("Filler08", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller08.MaxLength = 12
            Me.Columns.Add(Me.dcFiller08)
            Me.dcFiller09 = New DataColumn("Filler09", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller09.MaxLength = 12
            Me.Columns.Add(Me.dcFiller09)
            Me.dcFiller10 = New DataColumn("Filler10", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller10.MaxLength = 12
            Me.Columns.Add(Me.dcFiller10)
            Me.dcFiller11 = New DataColumn("Filler11", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller11.MaxLength = 12
            Me.Columns.Add(Me.dcFiller11)
            Me.dcFiller12 = New DataColumn("Filler12", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller12.MaxLength = 12
            Me.Columns.Add(Me.dcFiller12)
            ' Filler13 and Filler14 are Short, unlike the String fillers before them. Code that
            ' clears fillers by writing an empty string would throw on these two; DBNull works for
            ' both.
            Me.dcFiller13 = New DataColumn("Filler13", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller13)
            Me.dcFiller14 = New DataColumn("Filler14", GetType(Short), Nothing, MappingType.Element)
            Me.Columns.Add(Me.dcFiller14)
            Me.dcEMail = New DataColumn("EMail", GetType(String), Nothing, MappingType.Element)
            ' EMail allows 50 characters, the same as ProfEMail and every EMail* column in the
            ' eight-column blocks further down.
            Me.dcEMail.MaxLength = 50
            Me.Columns.Add(Me.dcEMail)
            Me.dcNonInviareMail = New DataColumn("NonInviareMail", GetType(String), Nothing, MappingType.Element)
            ' NonInviareMail is a one-character column at ordinal 70.
            Me.dcNonInviareMail.MaxLength = 1
            Me.Columns.Add(Me.dcNonInviareMail)
            Me.dcTipoAmm = New DataColumn("TipoAmm", GetType(Short), Nothing, MappingType.Element)
            ' TipoAmm is a nullable Short at ordinal 71. DatVarAmm and OraVarAmm (8 and 6) follow
            ' it.
            Me.Columns.Add(Me.dcTipoAmm)
            Me.dcDatVarAmm = New DataColumn("DatVarAmm", GetType(String), Nothing, MappingType.Element)
            Me.dcDatVarAmm.MaxLength = 8
            Me.Columns.Add(Me.dcDatVarAmm)
            Me.dcOraVarAmm = New DataColumn("OraVarAmm", GetType(String), Nothing, MappingType.Element)
            Me.dcOraVarAmm.MaxLength = 6
            Me.Columns.Add(Me.dcOraVarAmm)
            ' CognAmm, NomeAmm and CodAnaAmm start the run of name triples, using lengths 20, 20
            ' and 12. Amm (74 to 76), Liq (77 to 79) and AmmiDis (88 to 90) are triples. Pres,
            ' AmmiDel and AmmiCon1 to AmmiCon5 insert a one-character FirmaDocPDF column before
            ' CodAna, which makes them four columns each.
            Me.dcCognAmm = New DataColumn("CognAmm", GetType(String), Nothing, MappingType.Element)
            Me.dcCognAmm.MaxLength = 20
            Me.Columns.Add(Me.dcCognAmm)
            Me.dcNomeAmm = New DataColumn("NomeAmm", GetType(String), Nothing, MappingType.Element)
            Me.dcNomeAmm.MaxLength = 20
            Me.Columns.Add(Me.dcNomeAmm)
            Me.dcCodAnaAmm = New DataColumn("CodAnaAmm", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaAmm.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaAmm)
            Me.dcCognLiq = New DataColumn("CognLiq", GetType(String), Nothing, MappingType.Element)
            Me.dcCognLiq.MaxLength = 20
            Me.Columns.Add(Me.dcCognLiq)
            ' CognLiq/NomeLiq/CodAnaLiq sit at ordinals 77 to 79. They have no Firma column of
            ' their own here; the FirmaPDFLiqui columns belong to the ColleLiqui slots.
            Me.dcNomeLiq = New DataColumn("NomeLiq", GetType(String), Nothing, MappingType.Element)
            Me.dcNomeLiq.MaxLength = 20
            Me.Columns.Add(Me.dcNomeLiq)
            Me.dcCodAnaLiq = New DataColumn("CodAnaLiq", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaLiq.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaLiq)
            Me.dcCognPres = New DataColumn("CognPres", GetType(String), Nothing, MappingType.Element)
            Me.dcCognPres.MaxLength = 20
            Me.Columns.Add(Me.dcCognPres)
            Me.dcNomePres = New DataColumn("NomePres", GetType(String), Nothing, MappingType.Element)
            Me.dcNomePres.MaxLength = 20
            Me.Columns.Add(Me.dcNomePres)
            ' FirmaDocPDFPres is at ordinal 82, between NomePres (81) and CodAnaPres (83).
            Me.dcFirmaDocPDFPres = New DataColumn("FirmaDocPDFPres", GetType(String), Nothing, MappingType.Element)
            Me.dcFirmaDocPDFPres.MaxLength = 1
            Me.Columns.Add(Me.dcFirmaDocPDFPres)
            Me.dcCodAnaPres = New DataColumn("CodAnaPres", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaPres.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaPres)
            Me.dcCognAmmiDel = New DataColumn("CognAmmiDel", GetType(String), Nothing, MappingType.Element)
            Me.dcCognAmmiDel.MaxLength = 20
            Me.Columns.Add(Me.dcCognAmmiDel)
            Me.dcNomeAmmiDel = New DataColumn("NomeAmmiDel", GetType(String), Nothing, MappingType.Element)
            Me.dcNomeAmmiDel.MaxLength = 20
            Me.Columns.Add(Me.dcNomeAmmiDel)
            ' FirmaDocPDFAmmiDel follows NomeAmmiDel at ordinal 86, and CodAnaAmmiDel is at 87.
            Me.dcFirmaDocPDFAmmiDel = New DataColumn("FirmaDocPDFAmmiDel", GetType(String), Nothing, MappingType.Element)
            Me.dcFirmaDocPDFAmmiDel.MaxLength = 1
            Me.Columns.Add(Me.dcFirmaDocPDFAmmiDel)
            Me.dcCodAnaAmmiDel = New DataColumn("CodAnaAmmiDel", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaAmmiDel.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaAmmiDel)
            ' The AmmiDis triple (88 to 90) has no Firma column, so the AmmiCon blocks start at 91
            ' rather than 92.
            Me.dcCognAmmiDis = New DataColumn("CognAmmiDis", GetType(String), Nothing, MappingType.Element)
            Me.dcCognAmmiDis.MaxLength = 20
            Me.Columns.Add(Me.dcCognAmmiDis)
            Me.dcNomeAmmiDis = New DataColumn("NomeAmmiDis", GetType(String), Nothing, MappingType.Element)
            Me.dcNomeAmmiDis.MaxLength = 20
            Me.Columns.Add(Me.dcNomeAmmiDis)
            Me.dcCodAnaAmmiDis = New DataColumn("CodAnaAmmiDis", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaAmmiDis.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaAmmiDis)
            ' AmmiCon1 to AmmiCon5 are five four-column blocks, with CognAmmiCon N at ordinal 91 +
            ' 4 × (N − 1). For example, N = 3 gives 99 for CognAmmiCon3 and 102 for
            ' CodAnaAmmiCon3. Inserting a column in any block breaks this arithmetic for every
            ' later block.
            Me.dcCognAmmiCon1 = New DataColumn("CognAmmiCon1", GetType(String), Nothing, MappingType.Element)
            Me.dcCognAmmiCon1.MaxLength = 20
            Me.Columns.Add(Me.dcCognAmmiCon1)
            Me.dcNomeAmmiCon1 = New DataColumn("NomeAmmiCon1", GetType(String), Nothing, MappingType.Element)
            Me.dcNomeAmmiCon1.MaxLength = 20
            Me.Columns.Add(Me.dcNomeAmmiCon1)
            ' The Firma columns use a two-digit suffix (01 to 05) while the name columns use
            ' AmmiCon1 to AmmiCon5. FirmaDocPDF0N pairs with AmmiCon N by position inside the
            ' block, not by an identical name.
            Me.dcFirmaDocPDF01 = New DataColumn("FirmaDocPDF01", GetType(String), Nothing, MappingType.Element)
            Me.dcFirmaDocPDF01.MaxLength = 1
            Me.Columns.Add(Me.dcFirmaDocPDF01)
            Me.dcCodAnaAmmiCon1 = New DataColumn("CodAnaAmmiCon1", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaAmmiCon1.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaAmmiCon1)
            Me.dcCognAmmiCon2 = New DataColumn("CognAmmiCon2", GetType(String), Nothing, MappingType.Element)
            Me.dcCognAmmiCon2.MaxLength = 20
            Me.Columns.Add(Me.dcCognAmmiCon2)
            Me.dcNomeAmmiCon2 = New DataColumn("NomeAmmiCon2", GetType(String), Nothing, MappingType.Element)
            Me.dcNomeAmmiCon2.MaxLength = 20
            Me.Columns.Add(Me.dcNomeAmmiCon2)
            ' FirmaDocPDF02 is at ordinal 97, third in the AmmiCon2 block that runs from 95 to 98.
            Me.dcFirmaDocPDF02 = New DataColumn("FirmaDocPDF02", GetType(String), Nothing, MappingType.Element)
            Me.dcFirmaDocPDF02.MaxLength = 1
            Me.Columns.Add(Me.dcFirmaDocPDF02)
            Me.dcCodAnaAmmiCon2 = New DataColumn("CodAnaAmmiCon2", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaAmmiCon2.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaAmmiCon2)
            Me.dcCognAmmiCon3 = New DataColumn("CognAmmiCon3", GetType(String), Nothing, MappingType.Element)
            Me.dcCognAmmiCon3.MaxLength = 20
            Me.Columns.Add(Me.dcCognAmmiCon3)
            Me.dcNomeAmmiCon3 = New DataColumn("NomeAmmiCon3", GetType(String), Nothing, MappingType.Element)
            Me.dcNomeAmmiCon3.MaxLength = 20
            Me.Columns.Add(Me.dcNomeAmmiCon3)
            Me.dcFirmaDocPDF03 = New DataColumn("FirmaDocPDF03", GetType(String), Nothing, MappingType.Element)
            Me.dcFirmaDocPDF03.MaxLength = 1
            Me.Columns.Add(Me.dcFirmaDocPDF03)
            Me.dcCodAnaAmmiCon3 = New DataColumn("CodAnaAmmiCon3", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaAmmiCon3.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaAmmiCon3)
            Me.dcCognAmmiCon4 = New DataColumn("CognAmmiCon4", GetType(String), Nothing, MappingType.Element)
            Me.dcCognAmmiCon4.MaxLength = 20
            Me.Columns.Add(Me.dcCognAmmiCon4)
            Me.dcNomeAmmiCon4 = New DataColumn("NomeAmmiCon4", GetType(String), Nothing, MappingType.Element)
            Me.dcNomeAmmiCon4.MaxLength = 20
            Me.Columns.Add(Me.dcNomeAmmiCon4)
            ' FirmaDocPDF04 is at ordinal 105. The AmmiCon4 block runs from 103 to 106.
            Me.dcFirmaDocPDF04 = New DataColumn("FirmaDocPDF04", GetType(String), Nothing, MappingType.Element)
            Me.dcFirmaDocPDF04.MaxLength = 1
            Me.Columns.Add(Me.dcFirmaDocPDF04)
            Me.dcCodAnaAmmiCon4 = New DataColumn("CodAnaAmmiCon4", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaAmmiCon4.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaAmmiCon4)
            Me.dcCognAmmiCon5 = New DataColumn("CognAmmiCon5", GetType(String), Nothing, MappingType.Element)
            Me.dcCognAmmiCon5.MaxLength = 20
            Me.Columns.Add(Me.dcCognAmmiCon5)
            Me.dcNomeAmmiCon5 = New DataColumn("NomeAmmiCon5", GetType(String), Nothing, MappingType.Element)
            Me.dcNomeAmmiCon5.MaxLength = 20
            Me.Columns.Add(Me.dcNomeAmmiCon5)
            Me.dcFirmaDocPDF05 = New DataColumn("FirmaDocPDF05", GetType(String), Nothing, MappingType.Element)
            Me.dcFirmaDocPDF05.MaxLength = 1
            Me.Columns.Add(Me.dcFirmaDocPDF05)
            Me.dcCodAnaAmmiCon5 = New DataColumn("CodAnaAmmiCon5", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaAmmiCon5.MaxLength = 12
            ' CodAnaAmmiCon5, at ordinal 110, closes the last AmmiCon block.
            Me.Columns.Add(Me.dcCodAnaAmmiCon5)
            Me.dcCognPresDual = New DataColumn("CognPresDual", GetType(String), Nothing, MappingType.Element)
            Me.dcCognPresDual.MaxLength = 20
            ' PresDual, Coll, PresComi and PresCons return to plain triples (20, 20, 12) at
            ' ordinals 111 to 122, three columns apart.
            Me.Columns.Add(Me.dcCognPresDual)
            Me.dcNomePresDual = New DataColumn("NomePresDual", GetType(String), Nothing, MappingType.Element)
            Me.dcNomePresDual.MaxLength = 20
            Me.Columns.Add(Me.dcNomePresDual)
            Me.dcCodAnaPresDual = New DataColumn("CodAnaPresDual", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaPresDual.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaPresDual)
            Me.dcCognColl = New DataColumn("CognColl", GetType(String), Nothing, MappingType.Element)
            Me.dcCognColl.MaxLength = 20
            Me.Columns.Add(Me.dcCognColl)
            Me.dcNomeColl = New DataColumn("NomeColl", GetType(String), Nothing, MappingType.Element)
            Me.dcNomeColl.MaxLength = 20
            Me.Columns.Add(Me.dcNomeColl)
            Me.dcCodAnaColl = New DataColumn("CodAnaColl", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaColl.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaColl)
            Me.dcCognPresComi = New DataColumn("CognPresComi", GetType(String), Nothing, MappingType.Element)
            Me.dcCognPresComi.MaxLength = 20
            Me.Columns.Add(Me.dcCognPresComi)
            Me.dcNomePresComi = New DataColumn("NomePresComi", GetType(String), Nothing, MappingType.Element)
            Me.dcNomePresComi.MaxLength = 20
            Me.Columns.Add(Me.dcNomePresComi)
            Me.dcCodAnaPresComi = New DataColumn("CodAnaPresComi", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaPresComi.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaPresComi)
            Me.dcCognPresCons = New DataColumn("CognPresCons", GetType(String), Nothing, MappingType.Element)
            Me.dcCognPresCons.MaxLength = 20
            Me.Columns.Add(Me.dcCognPresCons)
            Me.dcNomePresCons = New DataColumn("NomePresCons", GetType(String), Nothing, MappingType.Element)
            Me.dcNomePresCons.MaxLength = 20
            Me.Columns.Add(Me.dcNomePresCons)
            Me.dcCodAnaPresCons = New DataColumn("CodAnaPresCons", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaPresCons.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaPresCons)
            ' RevisoCognome, RevisoNome and CodAnaRev (123 to 125) put the group name after the
            ' field name, unlike the Cogn/Nome prefixes used elsewhere. Lookups by name must use
            ' these exact spellings.
            Me.dcRevisoCognome = New DataColumn("RevisoCognome", GetType(String), Nothing, MappingType.Element)
            Me.dcRevisoCognome.MaxLength = 20
            Me.Columns.Add(Me.dcRevisoCognome)
            Me.dcRevisoNome = New DataColumn("RevisoNome", GetType(String), Nothing, MappingType.Element)
            Me.dcRevisoNome.MaxLength = 20
            Me.Columns.Add(Me.dcRevisoNome)
            Me.dcCodAnaRev = New DataColumn("CodAnaRev", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaRev.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaRev)
            Me.dcSegreCognome = New DataColumn("SegreCognome", GetType(String), Nothing, MappingType.Element)
            Me.dcSegreCognome.MaxLength = 20
            Me.Columns.Add(Me.dcSegreCognome)
            ' SegreCognome and SegreNome (126, 127) have no CodAna column, so Modalita follows
            ' directly at 128.
            Me.dcSegreNome = New DataColumn("SegreNome", GetType(String), Nothing, MappingType.Element)
            Me.dcSegreNome.MaxLength = 20
            Me.Columns.Add(Me.dcSegreNome)
            Me.dcModalita = New DataColumn("Modalita", GetType(Short), Nothing, MappingType.Element)
            ' Modalita is a nullable Short at ordinal 128.
            Me.Columns.Add(Me.dcModalita)
            Me.dcCodUfficio = New DataColumn("CodUfficio", GetType(String), Nothing, MappingType.Element)
            Me.dcCodUfficio.MaxLength = 3
            ' CodUfficio (3), SubCodUfficio (1) and DesUfficio (60) occupy ordinals 129 to 131.
            Me.Columns.Add(Me.dcCodUfficio)
            Me.dcSubCodUfficio = New DataColumn("SubCodUfficio", GetType(String), Nothing, MappingType.Element)
            Me.dcSubCodUfficio.MaxLength = 1
            Me.Columns.Add(Me.dcSubCodUfficio)
            Me.dcDesUfficio = New DataColumn("DesUfficio", GetType(String), Nothing, MappingType.Element)
            Me.dcDesUfficio.MaxLength = 60
            Me.Columns.Add(Me.dcDesUfficio)
            Me.dcCodPro2 = New DataColumn("CodPro2", GetType(String), Nothing, MappingType.Element)
            ' CodPro2, DesPro2 and NumRea2 repeat the lengths of CodPro1, DesPro1 and NumRea1, so
            ' values copy between the two groups without exceeding MaxLength.
            Me.dcCodPro2.MaxLength = 2
            Me.Columns.Add(Me.dcCodPro2)
            Me.dcDesPro2 = New DataColumn("DesPro2", GetType(String), Nothing, MappingType.Element)
            Me.dcDesPro2.MaxLength = 20
            Me.Columns.Add(Me.dcDesPro2)
            Me.dcNumRea2 = New DataColumn("NumRea2", GetType(String), Nothing, MappingType.Element)
            Me.dcNumRea2.MaxLength = 7
            Me.Columns.Add(Me.dcNumRea2)
            Me.dcAutorizzazione = New DataColumn("Autorizzazione", GetType(String), Nothing, MappingType.Element)
            ' Autorizzazione allows 80 characters, the largest MaxLength set in this table.
            Me.dcAutorizzazione.MaxLength = 80
            Me.Columns.Add(Me.dcAutorizzazione)
            Me.dcDataSottAll = New DataColumn("DataSottAll", GetType(String), Nothing, MappingType.Element)
            ' DataSottAll (8), CodComSottAll (4) and ComSottAll (28) follow the 8/4/28 pattern of
            ' the DatNas/CodCom/Com triples that begin at ordinal 207.
            Me.dcDataSottAll.MaxLength = 8
            Me.Columns.Add(Me.dcDataSottAll)
            Me.dcCodComSottAll = New DataColumn("CodComSottAll", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComSottAll.MaxLength = 4
            Me.Columns.Add(Me.dcCodComSottAll)
            Me.dcComSottAll = New DataColumn("ComSottAll", GetType(String), Nothing, MappingType.Element)
            Me.dcComSottAll.MaxLength = 28
            Me.Columns.Add(Me.dcComSottAll)
            Me.dcDataRegVerb = New DataColumn("DataRegVerb", GetType(String), Nothing, MappingType.Element)
            ' DataRegVerb (8) and NumRegVerb (15) are at ordinals 139 and 140. NumRegVerb's
            ' 15-character limit is used by no other column.
            Me.dcDataRegVerb.MaxLength = 8
            Me.Columns.Add(Me.dcDataRegVerb)
            Me.dcNumRegVerb = New DataColumn("NumRegVerb", GetType(String), Nothing, MappingType.Element)
            Me.dcNumRegVerb.MaxLength = 15
            Me.Columns.Add(Me.dcNumRegVerb)
            Me.dcCodicePratica = New DataColumn("CodicePratica", GetType(String), Nothing, MappingType.Element)
            ' CodicePratica is an 8-character String at ordinal 141.
            Me.dcCodicePratica.MaxLength = 8
            Me.Columns.Add(Me.dcCodicePratica)
            Me.dcPagineNI = New DataColumn("PagineNI", GetType(Long), Nothing, MappingType.Element)
            ' PagineNI is a nullable Long (Int64) at ordinal 142. Assigning an Integer widens
            ' without loss.
            Me.Columns.Add(Me.dcPagineNI)
            Me.dcCognPresDir = New DataColumn("CognPresDir", GetType(String), Nothing, MappingType.Element)
            ' CognPresDir and NomePresDir (143, 144) have no CodAna column. The PresDir
            ' DatNas/CodCom/Com triple sits at 252 to 254, and its eight-column block sits at 391
            ' to 398.
            Me.dcCognPresDir.MaxLength = 20
            Me.Columns.Add(Me.dcCognPresDir)
            Me.dcNomePresDir = New DataColumn("NomePresDir", GetType(String), Nothing, MappingType.Element)
            Me.dcNomePresDir.MaxLength = 20
            Me.Columns.Add(Me.dcNomePresDir)
            ' The Prof group holds ProfCognome and ProfNome (20 each) and ProfCF (16). Bridator address
            ' and contact columns sit much later, starting at ProfCodComFis.
            Me.dcProfCognome = New DataColumn("ProfCognome", GetType(String), Nothing, MappingType.Element)
            Me.dcProfCognome.MaxLength = 20
            Me.Columns.Add(Me.dcProfCognome)
            Me.dcProfNome = New DataColumn("ProfNome", GetType(String), Nothing, MappingType.Element)
            Me.dcProfNome.MaxLength = 20
            Me.Columns.Add(Me.dcProfNome)
            Me.dcProfCF = New DataColumn("ProfCF", GetType(String), Nothing, MappingType.Element)
            Me.dcProfCF.MaxLength = 16
            Me.Columns.Add(Me.dcProfCF)
            Me.dcProfQualifica = New DataColumn("ProfQualifica", GetType(Short), Nothing, MappingType.Element)
            ' ProfQualifica is a nullable Short at ordinal 148, between ProfCF and NumeroAlbo.
            Me.Columns.Add(Me.dcProfQualifica)
            Me.dcNumeroAlbo = New DataColumn("NumeroAlbo", GetType(String), Nothing, MappingType.Element)
            Me.dcNumeroAlbo.MaxLength = 10
            ' NumeroAlbo allows 10 characters, like AlboCooperativo.
            Me.Columns.Add(Me.dcNumeroAlbo)
            Me.dcSiglaProvincia = New DataColumn("SiglaProvincia", GetType(String), Nothing, MappingType.Element)
            Me.dcSiglaProvincia.MaxLength = 2
            ' SiglaProvincia (2) and DesProvincia (20) match the CodPro1/DesPro1 lengths.
            Me.Columns.Add(Me.dcSiglaProvincia)
            Me.dcDesProvincia = New DataColumn("DesProvincia", GetType(String), Nothing, MappingType.Element)
            Me.dcDesProvincia.MaxLength = 20
            Me.Columns.Add(Me.dcDesProvincia)
            Me.dcCognPresDel = New DataColumn("CognPresDel", GetType(String), Nothing, MappingType.Element)
            ' CognPresDel and NomePresDel (152, 153) have no CodAna column and, unlike PresDir, no
            ' DatNas/CodCom/Com triple. The only other PresDel columns are the eight-column block
            ' at 399 to 406.
            Me.dcCognPresDel.MaxLength = 20
            Me.Columns.Add(Me.dcCognPresDel)
            Me.dcNomePresDel = New DataColumn("NomePresDel", GetType(String), Nothing, MappingType.Element)
            Me.dcNomePresDel.MaxLength = 20
            Me.Columns.Add(Me.dcNomePresDel)
            Me.dcConformitaDesNI = New DataColumn("ConformitaDesNI", GetType(String), Nothing, MappingType.Element)
            ' ConformitaDesNI, VA, AA, AI and XX are 60-character columns. ConformitaDesNI (154)
            ' is separated from the other four (157 to 160) by DichConfCod and DichConfNPag.
            Me.dcConformitaDesNI.MaxLength = 60
            Me.Columns.Add(Me.dcConformitaDesNI)
            Me.dcDichConfCod = New DataColumn("DichConfCod", GetType(String), Nothing, MappingType.Element)
            Me.dcDichConfCod.MaxLength = 1
            Me.Columns.Add(Me.dcDichConfCod)
            Me.dcDichConfNPag = New DataColumn("DichConfNPag", GetType(String), Nothing, MappingType.Element)
            ' DichConfNPag is one character. DichConfVANPag, DichConfXXNPag and DichConfAANPag,
            ' added much later at 199 to 201, have the same length.
            Me.dcDichConfNPag.MaxLength = 1
            Me.Columns.Add(Me.dcDichConfNPag)
            Me.dcConformitaDesVA = New DataColumn("ConformitaDesVA", GetType(String), Nothing, MappingType.Element)
            Me.dcConformitaDesVA.MaxLength = 60
            Me.Columns.Add(Me.dcConformitaDesVA)
            Me.dcConformitaDesAA = New DataColumn("ConformitaDesAA", GetType(String), Nothing, MappingType.Element)
            Me.dcConformitaDesAA.MaxLength = 60
            Me.Columns.Add(Me.dcConformitaDesAA)
            Me.dcConformitaDesAI = New DataColumn("ConformitaDesAI", GetType(String), Nothing, MappingType.Element)
            Me.dcConformitaDesAI.MaxLength = 60
            Me.Columns.Add(Me.dcConformitaDesAI)
            Me.dcConformitaDesXX = New DataColumn("ConformitaDesXX", GetType(String), Nothing, MappingType.Element)
            ' The ConformitaDes suffixes are NI, VA, AA, AI and XX, while the Escludi suffixes are
            ' NI, VA, VP, AA and AI. Code that pairs the two sets by suffix has no match for XX or
            ' VP.
            Me.dcConformitaDesXX.MaxLength = 60
            Me.Columns.Add(Me.dcConformitaDesXX)
            Me.dcDenGruppoSoc = New DataColumn("DenGruppoSoc", GetType(String), Nothing, MappingType.Element)
            ' DenGruppoSoc allows 60 characters and is at ordinal 161.
            Me.dcDenGruppoSoc.MaxLength = 60
            Me.Columns.Add(Me.dcDenGruppoSoc)
            Me.dcFiller15 = New DataColumn("Filler15", GetType(String), Nothing, MappingType.Element)
            ' Filler15 to Filler20 are 12-character Strings at ordinals 162 to 167, and Filler21
            ' after them is Short.
            Me.dcFiller15.MaxLength = 12
            Me.Columns.Add(Me.dcFiller15)
            Me.dcFiller16 = New DataColumn("Filler16", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller16.MaxLength = 12
            Me.Columns.Add(Me.dcFiller16)
            Me.dcFiller17 = New DataColumn("Filler17", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller17.MaxLength = 12
            Me.Columns.Add(Me.dcFiller17)
            Me.dcFiller18 = New DataColumn("Filler18", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller18.MaxLength = 12
            Me.Columns.Add(Me.dcFiller18)
            Me.dcFiller19 = New DataColumn("Filler19", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller19.MaxLength = 12
            Me.Columns.Add(Me.dcFiller19)
            Me.dcFiller20 = New DataColumn("Filler20", GetType(String), Nothing, MappingType.Element)
            Me.dcFiller20.MaxLength = 12
            Me.Columns.Add(Me.dcFiller20)
            Me.dcFiller21 = New DataColumn("Filler21", GetType(Short), Nothing, MappingType.Element)
            ' Filler21 is the third Short filler. It rejects strings just as Filler13 and Filler14
            ' do.
            Me.Columns.Add(Me.dcFiller21)
            Me.dcEscludi_NI = New DataColumn("Escludi_NI", GetType(String), Nothing, MappingType.Element)
            ' Escludi_NI through Escludi_AI are five one-character columns at ordinals 169 to 173.
            Me.dcEscludi_NI.MaxLength = 1
            Me.Columns.Add(Me.dcEscludi_NI)
            Me.dcEscludi_VA = New DataColumn("Escludi_VA", GetType(String), Nothing, MappingType.Element)
            Me.dcEscludi_VA.MaxLength = 1
            Me.Columns.Add(Me.dcEscludi_VA)
            Me.dcEscludi_VP = New DataColumn("Escludi_VP", GetType(String), Nothing, MappingType.Element)
            Me.dcEscludi_VP.MaxLength = 1
            Me.Columns.Add(Me.dcEscludi_VP)
            Me.dcEscludi_AA = New DataColumn("Escludi_AA", GetType(String), Nothing, MappingType.Element)
            Me.dcEscludi_AA.MaxLength = 1
            Me.Columns.Add(Me.dcEscludi_AA)
            Me.dcEscludi_AI = New DataColumn("Escludi_AI", GetType(String), Nothing, MappingType.Element)
            Me.dcEscludi_AI.MaxLength = 1
            Me.Columns.Add(Me.dcEscludi_AI)
            Me.dcDataApproBil = New DataColumn("DataApproBil", GetType(String), Nothing, MappingType.Element)
            ' DataApproBil (8) and Qualifica (50) are at ordinals 174 and 175. Qualifica shares
            ' its length with the EMail columns.
            Me.dcDataApproBil.MaxLength = 8
            Me.Columns.Add(Me.dcDataApproBil)
            Me.dcQualifica = New DataColumn("Qualifica", GetType(String), Nothing, MappingType.Element)
            Me.dcQualifica.MaxLength = 50
            Me.Columns.Add(Me.dcQualifica)
            Me.dcFiller22 = New DataColumn("Filler22", GetType(String), Nothing, MappingType.Element)
            ' Filler22 is a lone 12-character filler at ordinal 176. It keeps CodiceValuta at 177.
            Me.dcFiller22.MaxLength = 12
            Me.Columns.Add(Me.dcFiller22)
            Me.dcCodiceValuta = New DataColumn("CodiceValuta", GetType(String), Nothing, MappingType.Element)
            ' CodiceValuta allows three characters.
            Me.dcCodiceValuta.MaxLength = 3
            Me.Columns.Add(Me.dcCodiceValuta)
            Me.dcCognColleLiqui1 = New DataColumn("CognColleLiqui1", GetType(String), Nothing, MappingType.Element)
            ' ColleLiqui1 to ColleLiqui5 are triples (20, 20, 12) with CognColleLiqui N at ordinal
            ' 178 + 3 × (N − 1). For example, N = 4 gives 187, and CodAnaColleLiqui4 is at 189.
            Me.dcCognColleLiqui1.MaxLength = 20
            Me.Columns.Add(Me.dcCognColleLiqui1)
            Me.dcNomeColleLiqui1 = New DataColumn("NomeColleLiqui1", GetType(String), Nothing, MappingType.Element)
            Me.dcNomeColleLiqui1.MaxLength = 20
            Me.Columns.Add(Me.dcNomeColleLiqui1)
            Me.dcCodAnaColleLiqui1 = New DataColumn("CodAnaColleLiqui1", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaColleLiqui1.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaColleLiqui1)
            Me.dcCognColleLiqui2 = New DataColumn("CognColleLiqui2", GetType(String), Nothing, MappingType.Element)
            Me.dcCognColleLiqui2.MaxLength = 20
            Me.Columns.Add(Me.dcCognColleLiqui2)
            Me.dcNomeColleLiqui2 = New DataColumn("NomeColleLiqui2", GetType(String), Nothing, MappingType.Element)
            Me.dcNomeColleLiqui2.MaxLength = 20
            Me.Columns.Add(Me.dcNomeColleLiqui2)
            Me.dcCodAnaColleLiqui2 = New DataColumn("CodAnaColleLiqui2", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaColleLiqui2.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaColleLiqui2)
            Me.dcCognColleLiqui3 = New DataColumn("CognColleLiqui3", GetType(String), Nothing, MappingType.Element)
            Me.dcCognColleLiqui3.MaxLength = 20
            Me.Columns.Add(Me.dcCognColleLiqui3)
            Me.dcNomeColleLiqui3 = New DataColumn("NomeColleLiqui3", GetType(String), Nothing, MappingType.Element)
            Me.dcNomeColleLiqui3.MaxLength = 20
            Me.Columns.Add(Me.dcNomeColleLiqui3)
            Me.dcCodAnaColleLiqui3 = New DataColumn("CodAnaColleLiqui3", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaColleLiqui3.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaColleLiqui3)
            Me.dcCognColleLiqui4 = New DataColumn("CognColleLiqui4", GetType(String), Nothing, MappingType.Element)
            Me.dcCognColleLiqui4.MaxLength = 20
            Me.Columns.Add(Me.dcCognColleLiqui4)
            Me.dcNomeColleLiqui4 = New DataColumn("NomeColleLiqui4", GetType(String), Nothing, MappingType.Element)
            Me.dcNomeColleLiqui4.MaxLength = 20
            Me.Columns.Add(Me.dcNomeColleLiqui4)
            Me.dcCodAnaColleLiqui4 = New DataColumn("CodAnaColleLiqui4", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaColleLiqui4.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaColleLiqui4)
            Me.dcCognColleLiqui5 = New DataColumn("CognColleLiqui5", GetType(String), Nothing, MappingType.Element)
            ' CognColleLiqui5 is at ordinal 190, and the triple ends with CodAnaColleLiqui5 at
            ' 192.
            Me.dcCognColleLiqui5.MaxLength = 20
            Me.Columns.Add(Me.dcCognColleLiqui5)
            Me.dcNomeColleLiqui5 = New DataColumn("NomeColleLiqui5", GetType(String), Nothing, MappingType.Element)
            Me.dcNomeColleLiqui5.MaxLength = 20
            Me.Columns.Add(Me.dcNomeColleLiqui5)
            Me.dcCodAnaColleLiqui5 = New DataColumn("CodAnaColleLiqui5", GetType(String), Nothing, MappingType.Element)
            Me.dcCodAnaColleLiqui5.MaxLength = 12
            Me.Columns.Add(Me.dcCodAnaColleLiqui5)
            Me.dcAziendaDiProva = New DataColumn("AziendaDiProva", GetType(String), Nothing, MappingType.Element)
            ' AziendaDiProva is a one-character column at ordinal 193.
            Me.dcAziendaDiProva.MaxLength = 1
            Me.Columns.Add(Me.dcAziendaDiProva)
            Me.dcFirmaPDFLiqui01 = New DataColumn("FirmaPDFLiqui01", GetType(String), Nothing, MappingType.Element)
            ' FirmaPDFLiqui01 to FirmaPDFLiqui05 sit together at 194 to 198, unlike FirmaDocPDF01
            ' to 05, which each sit inside an AmmiCon block. FirmaPDFLiqui0N pairs with ColleLiqui
            ' N only through its suffix.
            Me.dcFirmaPDFLiqui01.MaxLength = 1
            Me.Columns.Add(Me.dcFirmaPDFLiqui01)
            Me.dcFirmaPDFLiqui02 = New DataColumn("FirmaPDFLiqui02", GetType(String), Nothing, MappingType.Element)
            Me.dcFirmaPDFLiqui02.MaxLength = 1
            Me.Columns.Add(Me.dcFirmaPDFLiqui02)
            Me.dcFirmaPDFLiqui03 = New DataColumn("FirmaPDFLiqui03", GetType(String), Nothing, MappingType.Element)
            Me.dcFirmaPDFLiqui03.MaxLength = 1
            Me.Columns.Add(Me.dcFirmaPDFLiqui03)
            Me.dcFirmaPDFLiqui04 = New DataColumn("FirmaPDFLiqui04", GetType(String), Nothing, MappingType.Element)
            Me.dcFirmaPDFLiqui04.MaxLength = 1
            Me.Columns.Add(Me.dcFirmaPDFLiqui04)
            Me.dcFirmaPDFLiqui05 = New DataColumn("FirmaPDFLiqui05", GetType(String), Nothing, MappingType.Element)
            Me.dcFirmaPDFLiqui05.MaxLength = 1
            Me.Columns.Add(Me.dcFirmaPDFLiqui05)
            Me.dcDichConfVANPag = New DataColumn("DichConfVANPag", GetType(String), Nothing, MappingType.Element)
            ' DichConfVANPag, DichConfXXNPag and DichConfAANPag come in the order VA, XX, AA,
            ' which differs from the ConformitaDes order VA, AA, AI, XX.
            Me.dcDichConfVANPag.MaxLength = 1
            Me.Columns.Add(Me.dcDichConfVANPag)
            Me.dcDichConfXXNPag = New DataColumn("DichConfXXNPag", GetType(String), Nothing, MappingType.Element)
            Me.dcDichConfXXNPag.MaxLength = 1
            Me.Columns.Add(Me.dcDichConfXXNPag)
            Me.dcDichConfAANPag = New DataColumn("DichConfAANPag", GetType(String), Nothing, MappingType.Element)
            Me.dcDichConfAANPag.MaxLength = 1
            Me.Columns.Add(Me.dcDichConfAANPag)
            Me.dcVar_Data = New DataColumn("Var_Data", GetType(String), Nothing, MappingType.Element)
            ' Var_Data (8), Var_Ora (6) and Var_SiglaOp (10) sit at ordinals 202 to 204.
            Me.dcVar_Data.MaxLength = 8
            Me.Columns.Add(Me.dcVar_Data)
            Me.dcVar_Ora = New DataColumn("Var_Ora", GetType(String), Nothing, MappingType.Element)
            Me.dcVar_Ora.MaxLength = 6
            Me.Columns.Add(Me.dcVar_Ora)
            Me.dcVar_SiglaOp = New DataColumn("Var_SiglaOp", GetType(String), Nothing, MappingType.Element)
            Me.dcVar_SiglaOp.MaxLength = 10
            Me.Columns.Add(Me.dcVar_SiglaOp)
            Me.dcID_Posizione = New DataColumn("ID_Posizione", GetType(Long), Nothing, MappingType.Element)
            ' ID_Posizione is a nullable Long at ordinal 205. Unlike Sys_Identity, nothing here
            ' generates its value.
            Me.Columns.Add(Me.dcID_Posizione)
            Me.dcProfCodAnaInt = New DataColumn("ProfCodAnaInt", GetType(String), Nothing, MappingType.Element)
            ' ProfCodAnaInt allows 12 characters like the CodAna* columns, but it is placed apart
            ' from the Prof name columns at 145 to 147.
            Me.dcProfCodAnaInt.MaxLength = 12
            Me.Columns.Add(Me.dcProfCodAnaInt)
            Me.dcDatNasAmm = New DataColumn("DatNasAmm", GetType(String), Nothing, MappingType.Element)
            ' DatNas (8), CodCom (4) and Com (28) triples run from ordinal 207 for 17 groups: Amm,
            ' Liq, ColleLiqui1 to 5, Pre, AmmDel, AmmiDis, AmmiCon1 to 5, PresDir and PresDual. 17
            ' × 3 = 51 columns, so ProfCodComFis lands at 207 + 51 = 258.
            Me.dcDatNasAmm.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasAmm)
            Me.dcCodComAmm = New DataColumn("CodComAmm", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComAmm.MaxLength = 4
            Me.Columns.Add(Me.dcCodComAmm)
            Me.dcComAmm = New DataColumn("ComAmm", GetType(String), Nothing, MappingType.Element)
            Me.dcComAmm.MaxLength = 28
            Me.Columns.Add(Me.dcComAmm)
            Me.dcDatNasLiq = New DataColumn("DatNasLiq", GetType(String), Nothing, MappingType.Element)
            Me.dcDatNasLiq.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasLiq)
            Me.dcCodComLiq = New DataColumn("CodComLiq", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComLiq.MaxLength = 4
            Me.Columns.Add(Me.dcCodComLiq)
            Me.dcComLiq = New DataColumn("ComLiq", GetType(String), Nothing, MappingType.Element)
            Me.dcComLiq.MaxLength = 28
            Me.Columns.Add(Me.dcComLiq)
            Me.dcDatNasColleLiqui1 = New DataColumn("DatNasColleLiqui1", GetType(String), Nothing, MappingType.Element)
            ' The ColleLiqui triple for slot N starts at ordinal 213 + 3 × (N − 1). For example,
            ' DatNasColleLiqui5 is at 225, and ComColleLiqui5 at 227.
            Me.dcDatNasColleLiqui1.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasColleLiqui1)
            Me.dcCodComColleLiqui1 = New DataColumn("CodComColleLiqui1", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComColleLiqui1.MaxLength = 4
            Me.Columns.Add(Me.dcCodComColleLiqui1)
            Me.dcComColleLiqui1 = New DataColumn("ComColleLiqui1", GetType(String), Nothing, MappingType.Element)
            Me.dcComColleLiqui1.MaxLength = 28
            Me.Columns.Add(Me.dcComColleLiqui1)
            Me.dcDatNasColleLiqui2 = New DataColumn("DatNasColleLiqui2", GetType(String), Nothing, MappingType.Element)
            Me.dcDatNasColleLiqui2.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasColleLiqui2)
            Me.dcCodComColleLiqui2 = New DataColumn("CodComColleLiqui2", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComColleLiqui2.MaxLength = 4
            Me.Columns.Add(Me.dcCodComColleLiqui2)
            Me.dcComColleLiqui2 = New DataColumn("ComColleLiqui2", GetType(String), Nothing, MappingType.Element)
            Me.dcComColleLiqui2.MaxLength = 28
            Me.Columns.Add(Me.dcComColleLiqui2)
            Me.dcDatNasColleLiqui3 = New DataColumn("DatNasColleLiqui3", GetType(String), Nothing, MappingType.Element)
            Me.dcDatNasColleLiqui3.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasColleLiqui3)
            Me.dcCodComColleLiqui3 = New DataColumn("CodComColleLiqui3", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComColleLiqui3.MaxLength = 4
            Me.Columns.Add(Me.dcCodComColleLiqui3)
            Me.dcComColleLiqui3 = New DataColumn("ComColleLiqui3", GetType(String), Nothing, MappingType.Element)
            Me.dcComColleLiqui3.MaxLength = 28
            Me.Columns.Add(Me.dcComColleLiqui3)
            Me.dcDatNasColleLiqui4 = New DataColumn("DatNasColleLiqui4", GetType(String), Nothing, MappingType.Element)
            Me.dcDatNasColleLiqui4.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasColleLiqui4)
            Me.dcCodComColleLiqui4 = New DataColumn("CodComColleLiqui4", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComColleLiqui4.MaxLength = 4
            Me.Columns.Add(Me.dcCodComColleLiqui4)
            Me.dcComColleLiqui4 = New DataColumn("ComColleLiqui4", GetType(String), Nothing, MappingType.Element)
            Me.dcComColleLiqui4.MaxLength = 28
            Me.Columns.Add(Me.dcComColleLiqui4)
            Me.dcDatNasColleLiqui5 = New DataColumn("DatNasColleLiqui5", GetType(String), Nothing, MappingType.Element)
            Me.dcDatNasColleLiqui5.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasColleLiqui5)
            Me.dcCodComColleLiqui5 = New DataColumn("CodComColleLiqui5", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComColleLiqui5.MaxLength = 4
            Me.Columns.Add(Me.dcCodComColleLiqui5)
            Me.dcComColleLiqui5 = New DataColumn("ComColleLiqui5", GetType(String), Nothing, MappingType.Element)
            Me.dcComColleLiqui5.MaxLength = 28
            Me.Columns.Add(Me.dcComColleLiqui5)
            Me.dcDatNasPre = New DataColumn("DatNasPre", GetType(String), Nothing, MappingType.Element)
            ' DatNasPre ends in Pre while CodComPres and ComPres end in Pres. Name lookups must
            ' use each exact spelling, since Columns("DatNasPres") returns Nothing.
            Me.dcDatNasPre.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasPre)
            Me.dcCodComPres = New DataColumn("CodComPres", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComPres.MaxLength = 4
            Me.Columns.Add(Me.dcCodComPres)
            Me.dcComPres = New DataColumn("ComPres", GetType(String), Nothing, MappingType.Element)
            Me.dcComPres.MaxLength = 28
            Me.Columns.Add(Me.dcComPres)
            Me.dcDatNasAmmDel = New DataColumn("DatNasAmmDel", GetType(String), Nothing, MappingType.Element)
            ' These three columns use AmmDel, while the name and eight-column blocks use AmmiDel.
            ' For example, DatNasAmmDel and CodFisAmmiDel belong to the same group but differ in
            ' spelling.
            Me.dcDatNasAmmDel.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasAmmDel)
            Me.dcCodComAmmDel = New DataColumn("CodComAmmDel", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComAmmDel.MaxLength = 4
            Me.Columns.Add(Me.dcCodComAmmDel)
            Me.dcComAmmDel = New DataColumn("ComAmmDel", GetType(String), Nothing, MappingType.Element)
            Me.dcComAmmDel.MaxLength = 28
            Me.Columns.Add(Me.dcComAmmDel)
            Me.dcDatNasAmmiDis = New DataColumn("DatNasAmmiDis", GetType(String), Nothing, MappingType.Element)
            Me.dcDatNasAmmiDis.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasAmmiDis)
            Me.dcCodComAmmiDis = New DataColumn("CodComAmmiDis", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComAmmiDis.MaxLength = 4
            Me.Columns.Add(Me.dcCodComAmmiDis)
            Me.dcComAmmiDis = New DataColumn("ComAmmiDis", GetType(String), Nothing, MappingType.Element)
            Me.dcComAmmiDis.MaxLength = 28
            Me.Columns.Add(Me.dcComAmmiDis)
            Me.dcDatNasAmmiCon1 = New DataColumn("DatNasAmmiCon1", GetType(String), Nothing, MappingType.Element)
            ' The AmmiCon triple for slot N starts at ordinal 237 + 3 × (N − 1). For example, N =
            ' 5 gives DatNasAmmiCon5 at 249 and ComAmmiCon5 at 251.
            Me.dcDatNasAmmiCon1.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasAmmiCon1)
            Me.dcCodComAmmiCon1 = New DataColumn("CodComAmmiCon1", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComAmmiCon1.MaxLength = 4
            Me.Columns.Add(Me.dcCodComAmmiCon1)
            Me.dcComAmmiCon1 = New DataColumn("ComAmmiCon1", GetType(String), Nothing, MappingType.Element)
            Me.dcComAmmiCon1.MaxLength = 28
            Me.Columns.Add(Me.dcComAmmiCon1)
            Me.dcDatNasAmmiCon2 = New DataColumn("DatNasAmmiCon2", GetType(String), Nothing, MappingType.Element)
            Me.dcDatNasAmmiCon2.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasAmmiCon2)
            Me.dcCodComAmmiCon2 = New DataColumn("CodComAmmiCon2", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComAmmiCon2.MaxLength = 4
            Me.Columns.Add(Me.dcCodComAmmiCon2)
            Me.dcComAmmiCon2 = New DataColumn("ComAmmiCon2", GetType(String), Nothing, MappingType.Element)
            Me.dcComAmmiCon2.MaxLength = 28
            Me.Columns.Add(Me.dcComAmmiCon2)
            Me.dcDatNasAmmiCon3 = New DataColumn("DatNasAmmiCon3", GetType(String), Nothing, MappingType.Element)
            Me.dcDatNasAmmiCon3.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasAmmiCon3)
            Me.dcCodComAmmiCon3 = New DataColumn("CodComAmmiCon3", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComAmmiCon3.MaxLength = 4
            Me.Columns.Add(Me.dcCodComAmmiCon3)
            Me.dcComAmmiCon3 = New DataColumn("ComAmmiCon3", GetType(String), Nothing, MappingType.Element)
            Me.dcComAmmiCon3.MaxLength = 28
            Me.Columns.Add(Me.dcComAmmiCon3)
            Me.dcDatNasAmmiCon4 = New DataColumn("DatNasAmmiCon4", GetType(String), Nothing, MappingType.Element)
            Me.dcDatNasAmmiCon4.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasAmmiCon4)
            Me.dcCodComAmmiCon4 = New DataColumn("CodComAmmiCon4", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComAmmiCon4.MaxLength = 4
            Me.Columns.Add(Me.dcCodComAmmiCon4)
            Me.dcComAmmiCon4 = New DataColumn("ComAmmiCon4", GetType(String), Nothing, MappingType.Element)
            Me.dcComAmmiCon4.MaxLength = 28
            Me.Columns.Add(Me.dcComAmmiCon4)
            Me.dcDatNasAmmiCon5 = New DataColumn("DatNasAmmiCon5", GetType(String), Nothing, MappingType.Element)
            Me.dcDatNasAmmiCon5.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasAmmiCon5)
            Me.dcCodComAmmiCon5 = New DataColumn("CodComAmmiCon5", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComAmmiCon5.MaxLength = 4
            Me.Columns.Add(Me.dcCodComAmmiCon5)
            Me.dcComAmmiCon5 = New DataColumn("ComAmmiCon5", GetType(String), Nothing, MappingType.Element)
            Me.dcComAmmiCon5.MaxLength = 28
            Me.Columns.Add(Me.dcComAmmiCon5)
            Me.dcDatNasPresDir = New DataColumn("DatNasPresDir", GetType(String), Nothing, MappingType.Element)
            ' The PresDir triple (252 to 254) and the PresDual triple (255 to 257) close the
            ' DatNas run.
            Me.dcDatNasPresDir.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasPresDir)
            Me.dcCodComPresDir = New DataColumn("CodComPresDir", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComPresDir.MaxLength = 4
            Me.Columns.Add(Me.dcCodComPresDir)
            Me.dcComPresDir = New DataColumn("ComPresDir", GetType(String), Nothing, MappingType.Element)
            Me.dcComPresDir.MaxLength = 28
            Me.Columns.Add(Me.dcComPresDir)
            Me.dcDatNasPresDual = New DataColumn("DatNasPresDual", GetType(String), Nothing, MappingType.Element)
            Me.dcDatNasPresDual.MaxLength = 8
            Me.Columns.Add(Me.dcDatNasPresDual)
            Me.dcCodComPresDual = New DataColumn("CodComPresDual", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComPresDual.MaxLength = 4
            Me.Columns.Add(Me.dcCodComPresDual)
            Me.dcComPresDual = New DataColumn("ComPresDual", GetType(String), Nothing, MappingType.Element)
            Me.dcComPresDual.MaxLength = 28
            Me.Columns.Add(Me.dcComPresDual)
            Me.dcProfCodComFis = New DataColumn("ProfCodComFis", GetType(String), Nothing, MappingType.Element)
            ' ProfCodComFis to ProfEMail are eight columns at ordinals 258 to 265. ProfIndFis
            ' allows 30 characters, matching the IndRes* columns rather than IndLeg.
            Me.dcProfCodComFis.MaxLength = 4
            Me.Columns.Add(Me.dcProfCodComFis)
            Me.dcProfComFis = New DataColumn("ProfComFis", GetType(String), Nothing, MappingType.Element)
            Me.dcProfComFis.MaxLength = 28
            Me.Columns.Add(Me.dcProfComFis)
            Me.dcProfProFis = New DataColumn("ProfProFis", GetType(String), Nothing, MappingType.Element)
            Me.dcProfProFis.MaxLength = 2
            Me.Columns.Add(Me.dcProfProFis)
            Me.dcProfIndFis = New DataColumn("ProfIndFis", GetType(String), Nothing, MappingType.Element)
            Me.dcProfIndFis.MaxLength = 30
            Me.Columns.Add(Me.dcProfIndFis)
            Me.dcProfCapFis = New DataColumn("ProfCapFis", GetType(String), Nothing, MappingType.Element)
            Me.dcProfCapFis.MaxLength = 5
            Me.Columns.Add(Me.dcProfCapFis)
            Me.dcProfPreTel = New DataColumn("ProfPreTel", GetType(String), Nothing, MappingType.Element)
            Me.dcProfPreTel.MaxLength = 4
            Me.Columns.Add(Me.dcProfPreTel)
            Me.dcProfNumTel = New DataColumn("ProfNumTel", GetType(String), Nothing, MappingType.Element)
            ' ProfNumTel (8) and ProfPreTel (4) add up to the 12 characters of ProfTelefono, which
            ' is added separately at ordinal 270.
            Me.dcProfNumTel.MaxLength = 8
            Me.Columns.Add(Me.dcProfNumTel)
            Me.dcProfEMail = New DataColumn("ProfEMail", GetType(String), Nothing, MappingType.Element)
            Me.dcProfEMail.MaxLength = 50
            Me.Columns.Add(Me.dcProfEMail)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            ' Sys_NumArc allows 19 characters and has no "PK" marker, yet it is the second column
            ' of the UniqueConstraint at the end. Once that constraint is added, it rejects DBNull
            ' and must be set before Rows.Add.
            Me.dcSys_NumArc.MaxLength = 19
            Me.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' With AllowDBNull False and AutoIncrement True, NewRow fills Sys_Identity itself. The
            ' first row gets 1 and the next gets 2. If a larger value is assigned explicitly,
            ' later rows continue counting from above it.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            ' Sys_NumDic has AllowDBNull False and no default value, so a new row holds DBNull
            ' here. Rows.Add then throws NoNullAllowedException unless the caller sets the column
            ' first.
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)
            Me.dcTelefono = New DataColumn("Telefono", GetType(String), Nothing, MappingType.Element)
            ' Telefono and ProfTelefono allow 12 characters each, at ordinals 269 and 270.
            Me.dcTelefono.MaxLength = 12
            Me.Columns.Add(Me.dcTelefono)
            Me.dcProfTelefono = New DataColumn("ProfTelefono", GetType(String), Nothing, MappingType.Element)
            Me.dcProfTelefono.MaxLength = 12
            Me.Columns.Add(Me.dcProfTelefono)
            Me.dcCodFisAmm = New DataColumn("CodFisAmm", GetType(String), Nothing, MappingType.Element)
            ' The eight-column blocks run from CodFis to EMail with lengths 16, 4, 28, 2, 5, 30,
            ' 12 and 50. Amm is at 271 to 278 and Liq at 279 to 286.
            Me.dcCodFisAmm.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisAmm)
            Me.dcCodComResAmm = New DataColumn("CodComResAmm", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComResAmm.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResAmm)
            Me.dcComResAmm = New DataColumn("ComResAmm", GetType(String), Nothing, MappingType.Element)
            Me.dcComResAmm.MaxLength = 28
            Me.Columns.Add(Me.dcComResAmm)
            Me.dcPrResAmm = New DataColumn("PrResAmm", GetType(String), Nothing, MappingType.Element)
            Me.dcPrResAmm.MaxLength = 2
            Me.Columns.Add(Me.dcPrResAmm)
            Me.dcCapResAmm = New DataColumn("CapResAmm", GetType(String), Nothing, MappingType.Element)
            Me.dcCapResAmm.MaxLength = 5
            Me.Columns.Add(Me.dcCapResAmm)
            Me.dcIndResAmm = New DataColumn("IndResAmm", GetType(String), Nothing, MappingType.Element)
            Me.dcIndResAmm.MaxLength = 30
            Me.Columns.Add(Me.dcIndResAmm)
            Me.dcTelefonoAmm = New DataColumn("TelefonoAmm", GetType(String), Nothing, MappingType.Element)
            Me.dcTelefonoAmm.MaxLength = 12
            Me.Columns.Add(Me.dcTelefonoAmm)
            Me.dcEMailAmm = New DataColumn("EMailAmm", GetType(String), Nothing, MappingType.Element)
            Me.dcEMailAmm.MaxLength = 50
            Me.Columns.Add(Me.dcEMailAmm)
            Me.dcCodFisLiq = New DataColumn("CodFisLiq", GetType(String), Nothing, MappingType.Element)
            ' CodFisLiq opens the Liq block at ordinal 279. EMailLiq closes it at 286.
            Me.dcCodFisLiq.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisLiq)
            Me.dcCodComResLiq = New DataColumn("CodComResLiq", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComResLiq.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResLiq)
            Me.dcComResLiq = New DataColumn("ComResLiq", GetType(String), Nothing, MappingType.Element)
            Me.dcComResLiq.MaxLength = 28
            Me.Columns.Add(Me.dcComResLiq)
            Me.dcPrResLiq = New DataColumn("PrResLiq", GetType(String), Nothing, MappingType.Element)
            Me.dcPrResLiq.MaxLength = 2
            Me.Columns.Add(Me.dcPrResLiq)
            Me.dcCapResLiq = New DataColumn("CapResLiq", GetType(String), Nothing, MappingType.Element)
            Me.dcCapResLiq.MaxLength = 5
            Me.Columns.Add(Me.dcCapResLiq)
            Me.dcIndResLiq = New DataColumn("IndResLiq", GetType(String), Nothing, MappingType.Element)
            Me.dcIndResLiq.MaxLength = 30
            Me.Columns.Add(Me.dcIndResLiq)
            Me.dcTelefonoLiq = New DataColumn("TelefonoLiq", GetType(String), Nothing, MappingType.Element)
            Me.dcTelefonoLiq.MaxLength = 12
            Me.Columns.Add(Me.dcTelefonoLiq)
            Me.dcEMailLiq = New DataColumn("EMailLiq", GetType(String), Nothing, MappingType.Element)
            Me.dcEMailLiq.MaxLength = 50
            Me.Columns.Add(Me.dcEMailLiq)
            ' ColleLiqui has five residence slots, numbered like bridator name slots, so slot N here
            ' belongs with CognColleLiqui N.
            Me.dcCodFisColleLiqui1 = New DataColumn("CodFisColleLiqui1", GetType(String), Nothing, MappingType.Element)
            Me.dcCodFisColleLiqui1.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisColleLiqui1)
            Me.dcCodComResColleLiqui1 = New DataColumn("CodComResColleLiqui1", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComResColleLiqui1.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResColleLiqui1)
            Me.dcComResColleLiqui1 = New DataColumn("ComResColleLiqui1", GetType(String), Nothing, MappingType.Element)
            Me.dcComResColleLiqui1.MaxLength = 28
            Me.Columns.Add(Me.dcComResColleLiqui1)
            Me.dcPrResColleLiqui1 = New DataColumn("PrResColleLiqui1", GetType(String), Nothing, MappingType.Element)
            Me.dcPrResColleLiqui1.MaxLength = 2
            Me.Columns.Add(Me.dcPrResColleLiqui1)
            Me.dcCapResColleLiqui1 = New DataColumn("CapResColleLiqui1", GetType(String), Nothing, MappingType.Element)
            Me.dcCapResColleLiqui1.MaxLength = 5
            Me.Columns.Add(Me.dcCapResColleLiqui1)
            Me.dcIndResColleLiqui1 = New DataColumn("IndResColleLiqui1", GetType(String), Nothing, MappingType.Element)
            Me.dcIndResColleLiqui1.MaxLength = 30
            Me.Columns.Add(Me.dcIndResColleLiqui1)
            Me.dcTelefonoColleLiqui1 = New DataColumn("TelefonoColleLiqui1", GetType(String), Nothing, MappingType.Element)
            Me.dcTelefonoColleLiqui1.MaxLength = 12
            Me.Columns.Add(Me.dcTelefonoColleLiqui1)
            Me.dcEMailColleLiqui1 = New DataColumn("EMailColleLiqui1", GetType(String), Nothing, MappingType.Element)
            Me.dcEMailColleLiqui1.MaxLength = 50
            Me.Columns.Add(Me.dcEMailColleLiqui1)
            Me.dcCodFisColleLiqui2 = New DataColumn("CodFisColleLiqui2", GetType(String), Nothing, MappingType.Element)
            ' The ColleLiqui block for slot N starts at ordinal 287 + 8 × (N − 1). For example,
            ' CodFisColleLiqui2 is at 295, and EMailColleLiqui2 at 302.
            Me.dcCodFisColleLiqui2.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisColleLiqui2)
            Me.dcCodComResColleLiqui2 = New DataColumn("CodComResColleLiqui2", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComResColleLiqui2.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResColleLiqui2)
            Me.dcComResColleLiqui2 = New DataColumn("ComResColleLiqui2", GetType(String), Nothing, MappingType.Element)
            Me.dcComResColleLiqui2.MaxLength = 28
            Me.Columns.Add(Me.dcComResColleLiqui2)
            Me.dcPrResColleLiqui2 = New DataColumn("PrResColleLiqui2", GetType(String), Nothing, MappingType.Element)
            Me.dcPrResColleLiqui2.MaxLength = 2
            Me.Columns.Add(Me.dcPrResColleLiqui2)
            Me.dcCapResColleLiqui2 = New DataColumn("CapResColleLiqui2", GetType(String), Nothing, MappingType.Element)
            Me.dcCapResColleLiqui2.MaxLength = 5
            Me.Columns.Add(Me.dcCapResColleLiqui2)
            Me.dcIndResColleLiqui2 = New DataColumn("IndResColleLiqui2", GetType(String), Nothing, MappingType.Element)
            Me.dcIndResColleLiqui2.MaxLength = 30
            Me.Columns.Add(Me.dcIndResColleLiqui2)
            Me.dcTelefonoColleLiqui2 = New DataColumn("TelefonoColleLiqui2", GetType(String), Nothing, MappingType.Element)
            Me.dcTelefonoColleLiqui2.MaxLength = 12
            Me.Columns.Add(Me.dcTelefonoColleLiqui2)
            Me.dcEMailColleLiqui2 = New DataColumn("EMailColleLiqui2", GetType(String), Nothing, MappingType.Element)
            Me.dcEMailColleLiqui2.MaxLength = 50
            Me.Columns.Add(Me.dcEMailColleLiqui2)
            Me.dcCodFisColleLiqui3 = New DataColumn("CodFisColleLiqui3", GetType(String), Nothing, MappingType.Element)
            Me.dcCodFisColleLiqui3.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisColleLiqui3)
            Me.dcCodComResColleLiqui3 = New DataColumn("CodComResColleLiqui3", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComResColleLiqui3.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResColleLiqui3)
            Me.dcComResColleLiqui3 = New DataColumn("ComResColleLiqui3", GetType(String), Nothing, MappingType.Element)
            Me.dcComResColleLiqui3.MaxLength = 28
            Me.Columns.Add(Me.dcComResColleLiqui3)
            Me.dcPrResColleLiqui3 = New DataColumn("PrResColleLiqui3", GetType(String), Nothing, MappingType.Element)
            Me.dcPrResColleLiqui3.MaxLength = 2
            Me.Columns.Add(Me.dcPrResColleLiqui3)
            Me.dcCapResColleLiqui3 = New DataColumn("CapResColleLiqui3", GetType(String), Nothing, MappingType.Element)
            Me.dcCapResColleLiqui3.MaxLength = 5
            Me.Columns.Add(Me.dcCapResColleLiqui3)
            Me.dcIndResColleLiqui3 = New DataColumn("IndResColleLiqui3", GetType(String), Nothing, MappingType.Element)
            Me.dcIndResColleLiqui3.MaxLength = 30
            Me.Columns.Add(Me.dcIndResColleLiqui3)
            Me.dcTelefonoColleLiqui3 = New DataColumn("TelefonoColleLiqui3", GetType(String), Nothing, MappingType.Element)
            Me.dcTelefonoColleLiqui3.MaxLength = 12
            Me.Columns.Add(Me.dcTelefonoColleLiqui3)
            Me.dcEMailColleLiqui3 = New DataColumn("EMailColleLiqui3", GetType(String), Nothing, MappingType.Element)
            Me.dcEMailColleLiqui3.MaxLength = 50
            Me.Columns.Add(Me.dcEMailColleLiqui3)
            Me.dcCodFisColleLiqui4 = New DataColumn("CodFisColleLiqui4", GetType(String), Nothing, MappingType.Element)
            Me.dcCodFisColleLiqui4.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisColleLiqui4)
            Me.dcCodComResColleLiqui4 = New DataColumn("CodComResColleLiqui4", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComResColleLiqui4.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResColleLiqui4)
            Me.dcComResColleLiqui4 = New DataColumn("ComResColleLiqui4", GetType(String), Nothing, MappingType.Element)
            Me.dcComResColleLiqui4.MaxLength = 28
            Me.Columns.Add(Me.dcComResColleLiqui4)
            Me.dcPrResColleLiqui4 = New DataColumn("PrResColleLiqui4", GetType(String), Nothing, MappingType.Element)
            Me.dcPrResColleLiqui4.MaxLength = 2
            Me.Columns.Add(Me.dcPrResColleLiqui4)
            Me.dcCapResColleLiqui4 = New DataColumn("CapResColleLiqui4", GetType(String), Nothing, MappingType.Element)
            Me.dcCapResColleLiqui4.MaxLength = 5
            Me.Columns.Add(Me.dcCapResColleLiqui4)
            Me.dcIndResColleLiqui4 = New DataColumn("IndResColleLiqui4", GetType(String), Nothing, MappingType.Element)
            Me.dcIndResColleLiqui4.MaxLength = 30
            Me.Columns.Add(Me.dcIndResColleLiqui4)
            Me.dcTelefonoColleLiqui4 = New DataColumn("TelefonoColleLiqui4", GetType(String), Nothing, MappingType.Element)
            Me.dcTelefonoColleLiqui4.MaxLength = 12
            Me.Columns.Add(Me.dcTelefonoColleLiqui4)
            Me.dcEMailColleLiqui4 = New DataColumn("EMailColleLiqui4", GetType(String), Nothing, MappingType.Element)
            Me.dcEMailColleLiqui4.MaxLength = 50
            Me.Columns.Add(Me.dcEMailColleLiqui4)
            Me.dcCodFisColleLiqui5 = New DataColumn("CodFisColleLiqui5", GetType(String), Nothing, MappingType.Element)
            ' CodFisColleLiqui5 is at ordinal 319. The ColleLiqui blocks end with EMailColleLiqui5
            ' at 326.
            Me.dcCodFisColleLiqui5.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisColleLiqui5)
            Me.dcCodComResColleLiqui5 = New DataColumn("CodComResColleLiqui5", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComResColleLiqui5.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResColleLiqui5)
            Me.dcComResColleLiqui5 = New DataColumn("ComResColleLiqui5", GetType(String), Nothing, MappingType.Element)
            Me.dcComResColleLiqui5.MaxLength = 28
            Me.Columns.Add(Me.dcComResColleLiqui5)
            Me.dcPrResColleLiqui5 = New DataColumn("PrResColleLiqui5", GetType(String), Nothing, MappingType.Element)
            Me.dcPrResColleLiqui5.MaxLength = 2
            Me.Columns.Add(Me.dcPrResColleLiqui5)
            Me.dcCapResColleLiqui5 = New DataColumn("CapResColleLiqui5", GetType(String), Nothing, MappingType.Element)
            Me.dcCapResColleLiqui5.MaxLength = 5
            Me.Columns.Add(Me.dcCapResColleLiqui5)
            Me.dcIndResColleLiqui5 = New DataColumn("IndResColleLiqui5", GetType(String), Nothing, MappingType.Element)
            Me.dcIndResColleLiqui5.MaxLength = 30
            Me.Columns.Add(Me.dcIndResColleLiqui5)
            Me.dcTelefonoColleLiqui5 = New DataColumn("TelefonoColleLiqui5", GetType(String), Nothing, MappingType.Element)
            Me.dcTelefonoColleLiqui5.MaxLength = 12
            Me.Columns.Add(Me.dcTelefonoColleLiqui5)
            Me.dcEMailColleLiqui5 = New DataColumn("EMailColleLiqui5", GetType(String), Nothing, MappingType.Element)
            Me.dcEMailColleLiqui5.MaxLength = 50
            Me.Columns.Add(Me.dcEMailColleLiqui5)
            ' CodFisPres opens the residence block of the Pres group. Bridator fields fit the same
            ' lengths as the matching Amm columns.
            Me.dcCodFisPres = New DataColumn("CodFisPres", GetType(String), Nothing, MappingType.Element)
            Me.dcCodFisPres.MaxLength = 16
            ' CodFisPres is at ordinal 327. The AmmiDel block follows at 335 and the AmmiDis block
            ' at 343.
            Me.Columns.Add(Me.dcCodFisPres)
            Me.dcCodComResPres = New DataColumn("CodComResPres", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComResPres.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResPres)
            Me.dcComResPres = New DataColumn("ComResPres", GetType(String), Nothing, MappingType.Element)
            Me.dcComResPres.MaxLength = 28
            Me.Columns.Add(Me.dcComResPres)
            Me.dcPrResPres = New DataColumn("PrResPres", GetType(String), Nothing, MappingType.Element)
            Me.dcPrResPres.MaxLength = 2
            Me.Columns.Add(Me.dcPrResPres)
            Me.dcCapResPres = New DataColumn("CapResPres", GetType(String), Nothing, MappingType.Element)
            Me.dcCapResPres.MaxLength = 5
            Me.Columns.Add(Me.dcCapResPres)
            Me.dcIndResPres = New DataColumn("IndResPres", GetType(String), Nothing, MappingType.Element)
            Me.dcIndResPres.MaxLength = 30
            Me.Columns.Add(Me.dcIndResPres)
            Me.dcTelefonoPres = New DataColumn("TelefonoPres", GetType(String), Nothing, MappingType.Element)
            Me.dcTelefonoPres.MaxLength = 12
            Me.Columns.Add(Me.dcTelefonoPres)
            Me.dcEMailPres = New DataColumn("EMailPres", GetType(String), Nothing, MappingType.Element)
            Me.dcEMailPres.MaxLength = 50
            Me.Columns.Add(Me.dcEMailPres)
            Me.dcCodFisAmmiDel = New DataColumn("CodFisAmmiDel", GetType(String), Nothing, MappingType.Element)
            Me.dcCodFisAmmiDel.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisAmmiDel)
            Me.dcCodComResAmmiDel = New DataColumn("CodComResAmmiDel", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComResAmmiDel.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResAmmiDel)
            Me.dcComResAmmiDel = New DataColumn("ComResAmmiDel", GetType(String), Nothing, MappingType.Element)
            Me.dcComResAmmiDel.MaxLength = 28
            Me.Columns.Add(Me.dcComResAmmiDel)
            Me.dcPrResAmmiDel = New DataColumn("PrResAmmiDel", GetType(String), Nothing, MappingType.Element)
            Me.dcPrResAmmiDel.MaxLength = 2
            Me.Columns.Add(Me.dcPrResAmmiDel)
            Me.dcCapResAmmiDel = New DataColumn("CapResAmmiDel", GetType(String), Nothing, MappingType.Element)
            Me.dcCapResAmmiDel.MaxLength = 5
            Me.Columns.Add(Me.dcCapResAmmiDel)
            Me.dcIndResAmmiDel = New DataColumn("IndResAmmiDel", GetType(String), Nothing, MappingType.Element)
            Me.dcIndResAmmiDel.MaxLength = 30
            Me.Columns.Add(Me.dcIndResAmmiDel)
            Me.dcTelefonoAmmiDel = New DataColumn("TelefonoAmmiDel", GetType(String), Nothing, MappingType.Element)
            Me.dcTelefonoAmmiDel.MaxLength = 12
            Me.Columns.Add(Me.dcTelefonoAmmiDel)
            Me.dcEMailAmmiDel = New DataColumn("EMailAmmiDel", GetType(String), Nothing, MappingType.Element)
            Me.dcEMailAmmiDel.MaxLength = 50
            Me.Columns.Add(Me.dcEMailAmmiDel)
            Me.dcCodFisAmmiDis = New DataColumn("CodFisAmmiDis", GetType(String), Nothing, MappingType.Element)
            Me.dcCodFisAmmiDis.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisAmmiDis)
            Me.dcCodComResAmmiDis = New DataColumn("CodComResAmmiDis", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComResAmmiDis.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResAmmiDis)
            Me.dcComResAmmiDis = New DataColumn("ComResAmmiDis", GetType(String), Nothing, MappingType.Element)
            Me.dcComResAmmiDis.MaxLength = 28
            Me.Columns.Add(Me.dcComResAmmiDis)
            Me.dcPrResAmmiDis = New DataColumn("PrResAmmiDis", GetType(String), Nothing, MappingType.Element)
            Me.dcPrResAmmiDis.MaxLength = 2
            Me.Columns.Add(Me.dcPrResAmmiDis)
            Me.dcCapResAmmiDis = New DataColumn("CapResAmmiDis", GetType(String), Nothing, MappingType.Element)
            Me.dcCapResAmmiDis.MaxLength = 5
            Me.Columns.Add(Me.dcCapResAmmiDis)
            Me.dcIndResAmmiDis = New DataColumn("IndResAmmiDis", GetType(String), Nothing, MappingType.Element)
            Me.dcIndResAmmiDis.MaxLength = 30
            Me.Columns.Add(Me.dcIndResAmmiDis)
            Me.dcTelefonoAmmiDis = New DataColumn("TelefonoAmmiDis", GetType(String), Nothing, MappingType.Element)
            Me.dcTelefonoAmmiDis.MaxLength = 12
            Me.Columns.Add(Me.dcTelefonoAmmiDis)
            Me.dcEMailAmmiDis = New DataColumn("EMailAmmiDis", GetType(String), Nothing, MappingType.Element)
            Me.dcEMailAmmiDis.MaxLength = 50
            Me.Columns.Add(Me.dcEMailAmmiDis)
            Me.dcCodFisAmmiCon1 = New DataColumn("CodFisAmmiCon1", GetType(String), Nothing, MappingType.Element)
            ' The AmmiCon block for slot N starts at ordinal 351 + 8 × (N − 1). For example, N = 5
            ' gives CodFisAmmiCon5 at 383 and EMailAmmiCon5 at 390.
            Me.dcCodFisAmmiCon1.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisAmmiCon1)
            Me.dcCodComResAmmiCon1 = New DataColumn("CodComResAmmiCon1", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComResAmmiCon1.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResAmmiCon1)
            Me.dcComResAmmiCon1 = New DataColumn("ComResAmmiCon1", GetType(String), Nothing, MappingType.Element)
            Me.dcComResAmmiCon1.MaxLength = 28
            Me.Columns.Add(Me.dcComResAmmiCon1)
            Me.dcPrResAmmiCon1 = New DataColumn("PrResAmmiCon1", GetType(String), Nothing, MappingType.Element)
            Me.dcPrResAmmiCon1.MaxLength = 2
            Me.Columns.Add(Me.dcPrResAmmiCon1)
            Me.dcCapResAmmiCon1 = New DataColumn("CapResAmmiCon1", GetType(String), Nothing, MappingType.Element)
            Me.dcCapResAmmiCon1.MaxLength = 5
            Me.Columns.Add(Me.dcCapResAmmiCon1)
            Me.dcIndResAmmiCon1 = New DataColumn("IndResAmmiCon1", GetType(String), Nothing, MappingType.Element)
            Me.dcIndResAmmiCon1.MaxLength = 30
            Me.Columns.Add(Me.dcIndResAmmiCon1)
            Me.dcTelefonoAmmiCon1 = New DataColumn("TelefonoAmmiCon1", GetType(String), Nothing, MappingType.Element)
            Me.dcTelefonoAmmiCon1.MaxLength = 12
            Me.Columns.Add(Me.dcTelefonoAmmiCon1)
            Me.dcEMailAmmiCon1 = New DataColumn("EMailAmmiCon1", GetType(String), Nothing, MappingType.Element)
            Me.dcEMailAmmiCon1.MaxLength = 50
            Me.Columns.Add(Me.dcEMailAmmiCon1)
            Me.dcCodFisAmmiCon2 = New DataColumn("CodFisAmmiCon2", GetType(String), Nothing, MappingType.Element)
            Me.dcCodFisAmmiCon2.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisAmmiCon2)
            Me.dcCodComResAmmiCon2 = New DataColumn("CodComResAmmiCon2", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComResAmmiCon2.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResAmmiCon2)
            Me.dcComResAmmiCon2 = New DataColumn("ComResAmmiCon2", GetType(String), Nothing, MappingType.Element)
            Me.dcComResAmmiCon2.MaxLength = 28
            Me.Columns.Add(Me.dcComResAmmiCon2)
            Me.dcPrResAmmiCon2 = New DataColumn("PrResAmmiCon2", GetType(String), Nothing, MappingType.Element)
            Me.dcPrResAmmiCon2.MaxLength = 2
            Me.Columns.Add(Me.dcPrResAmmiCon2)
            Me.dcCapResAmmiCon2 = New DataColumn("CapResAmmiCon2", GetType(String), Nothing, MappingType.Element)
            Me.dcCapResAmmiCon2.MaxLength = 5
            Me.Columns.Add(Me.dcCapResAmmiCon2)
            Me.dcIndResAmmiCon2 = New DataColumn("IndResAmmiCon2", GetType(String), Nothing, MappingType.Element)
            Me.dcIndResAmmiCon2.MaxLength = 30
            Me.Columns.Add(Me.dcIndResAmmiCon2)
            Me.dcTelefonoAmmiCon2 = New DataColumn("TelefonoAmmiCon2", GetType(String), Nothing, MappingType.Element)
            Me.dcTelefonoAmmiCon2.MaxLength = 12
            Me.Columns.Add(Me.dcTelefonoAmmiCon2)
            Me.dcEMailAmmiCon2 = New DataColumn("EMailAmmiCon2", GetType(String), Nothing, MappingType.Element)
            Me.dcEMailAmmiCon2.MaxLength = 50
            Me.Columns.Add(Me.dcEMailAmmiCon2)
            Me.dcCodFisAmmiCon3 = New DataColumn("CodFisAmmiCon3", GetType(String), Nothing, MappingType.Element)
            Me.dcCodFisAmmiCon3.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisAmmiCon3)
            Me.dcCodComResAmmiCon3 = New DataColumn("CodComResAmmiCon3", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComResAmmiCon3.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResAmmiCon3)
            Me.dcComResAmmiCon3 = New DataColumn("ComResAmmiCon3", GetType(String), Nothing, MappingType.Element)
            Me.dcComResAmmiCon3.MaxLength = 28
            Me.Columns.Add(Me.dcComResAmmiCon3)
            Me.dcPrResAmmiCon3 = New DataColumn("PrResAmmiCon3", GetType(String), Nothing, MappingType.Element)
            Me.dcPrResAmmiCon3.MaxLength = 2
            Me.Columns.Add(Me.dcPrResAmmiCon3)
            Me.dcCapResAmmiCon3 = New DataColumn("CapResAmmiCon3", GetType(String), Nothing, MappingType.Element)
            Me.dcCapResAmmiCon3.MaxLength = 5
            Me.Columns.Add(Me.dcCapResAmmiCon3)
            Me.dcIndResAmmiCon3 = New DataColumn("IndResAmmiCon3", GetType(String), Nothing, MappingType.Element)
            Me.dcIndResAmmiCon3.MaxLength = 30
            Me.Columns.Add(Me.dcIndResAmmiCon3)
            Me.dcTelefonoAmmiCon3 = New DataColumn("TelefonoAmmiCon3", GetType(String), Nothing, MappingType.Element)
            Me.dcTelefonoAmmiCon3.MaxLength = 12
            Me.Columns.Add(Me.dcTelefonoAmmiCon3)
            Me.dcEMailAmmiCon3 = New DataColumn("EMailAmmiCon3", GetType(String), Nothing, MappingType.Element)
            Me.dcEMailAmmiCon3.MaxLength = 50
            Me.Columns.Add(Me.dcEMailAmmiCon3)
            Me.dcCodFisAmmiCon4 = New DataColumn("CodFisAmmiCon4", GetType(String), Nothing, MappingType.Element)
            Me.dcCodFisAmmiCon4.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisAmmiCon4)
            Me.dcCodComResAmmiCon4 = New DataColumn("CodComResAmmiCon4", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComResAmmiCon4.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResAmmiCon4)
            Me.dcComResAmmiCon4 = New DataColumn("ComResAmmiCon4", GetType(String), Nothing, MappingType.Element)
            Me.dcComResAmmiCon4.MaxLength = 28
            Me.Columns.Add(Me.dcComResAmmiCon4)
            Me.dcPrResAmmiCon4 = New DataColumn("PrResAmmiCon4", GetType(String), Nothing, MappingType.Element)
            Me.dcPrResAmmiCon4.MaxLength = 2
            Me.Columns.Add(Me.dcPrResAmmiCon4)
            Me.dcCapResAmmiCon4 = New DataColumn("CapResAmmiCon4", GetType(String), Nothing, MappingType.Element)
            Me.dcCapResAmmiCon4.MaxLength = 5
            Me.Columns.Add(Me.dcCapResAmmiCon4)
            Me.dcIndResAmmiCon4 = New DataColumn("IndResAmmiCon4", GetType(String), Nothing, MappingType.Element)
            Me.dcIndResAmmiCon4.MaxLength = 30
            Me.Columns.Add(Me.dcIndResAmmiCon4)
            Me.dcTelefonoAmmiCon4 = New DataColumn("TelefonoAmmiCon4", GetType(String), Nothing, MappingType.Element)
            Me.dcTelefonoAmmiCon4.MaxLength = 12
            Me.Columns.Add(Me.dcTelefonoAmmiCon4)
            Me.dcEMailAmmiCon4 = New DataColumn("EMailAmmiCon4", GetType(String), Nothing, MappingType.Element)
            Me.dcEMailAmmiCon4.MaxLength = 50
            Me.Columns.Add(Me.dcEMailAmmiCon4)
            Me.dcCodFisAmmiCon5 = New DataColumn("CodFisAmmiCon5", GetType(String), Nothing, MappingType.Element)
            Me.dcCodFisAmmiCon5.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisAmmiCon5)
            Me.dcCodComResAmmiCon5 = New DataColumn("CodComResAmmiCon5", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComResAmmiCon5.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResAmmiCon5)
            Me.dcComResAmmiCon5 = New DataColumn("ComResAmmiCon5", GetType(String), Nothing, MappingType.Element)
            Me.dcComResAmmiCon5.MaxLength = 28
            Me.Columns.Add(Me.dcComResAmmiCon5)
            Me.dcPrResAmmiCon5 = New DataColumn("PrResAmmiCon5", GetType(String), Nothing, MappingType.Element)
            Me.dcPrResAmmiCon5.MaxLength = 2
            Me.Columns.Add(Me.dcPrResAmmiCon5)
            Me.dcCapResAmmiCon5 = New DataColumn("CapResAmmiCon5", GetType(String), Nothing, MappingType.Element)
            Me.dcCapResAmmiCon5.MaxLength = 5
            Me.Columns.Add(Me.dcCapResAmmiCon5)
            Me.dcIndResAmmiCon5 = New DataColumn("IndResAmmiCon5", GetType(String), Nothing, MappingType.Element)
            Me.dcIndResAmmiCon5.MaxLength = 30
            Me.Columns.Add(Me.dcIndResAmmiCon5)
            Me.dcTelefonoAmmiCon5 = New DataColumn("TelefonoAmmiCon5", GetType(String), Nothing, MappingType.Element)
            Me.dcTelefonoAmmiCon5.MaxLength = 12
            Me.Columns.Add(Me.dcTelefonoAmmiCon5)
            Me.dcEMailAmmiCon5 = New DataColumn("EMailAmmiCon5", GetType(String), Nothing, MappingType.Element)
            Me.dcEMailAmmiCon5.MaxLength = 50
            Me.Columns.Add(Me.dcEMailAmmiCon5)
            Me.dcCodFisPresDir = New DataColumn("CodFisPresDir", GetType(String), Nothing, MappingType.Element)
            ' The PresDir block is at 391 to 398, and the PresDel block at 399 to 406.
            Me.dcCodFisPresDir.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisPresDir)
            Me.dcCodComResPresDir = New DataColumn("CodComResPresDir", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComResPresDir.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResPresDir)
            Me.dcComResPresDir = New DataColumn("ComResPresDir", GetType(String), Nothing, MappingType.Element)
            Me.dcComResPresDir.MaxLength = 28
            Me.Columns.Add(Me.dcComResPresDir)
            Me.dcPrResPresDir = New DataColumn("PrResPresDir", GetType(String), Nothing, MappingType.Element)
            Me.dcPrResPresDir.MaxLength = 2
            Me.Columns.Add(Me.dcPrResPresDir)
            Me.dcCapResPresDir = New DataColumn("CapResPresDir", GetType(String), Nothing, MappingType.Element)
            Me.dcCapResPresDir.MaxLength = 5
            Me.Columns.Add(Me.dcCapResPresDir)
            Me.dcIndResPresDir = New DataColumn("IndResPresDir", GetType(String), Nothing, MappingType.Element)
            Me.dcIndResPresDir.MaxLength = 30
            Me.Columns.Add(Me.dcIndResPresDir)
            Me.dcTelefonoPresDir = New DataColumn("TelefonoPresDir", GetType(String), Nothing, MappingType.Element)
            Me.dcTelefonoPresDir.MaxLength = 12
            Me.Columns.Add(Me.dcTelefonoPresDir)
            Me.dcEMailPresDir = New DataColumn("EMailPresDir", GetType(String), Nothing, MappingType.Element)
            Me.dcEMailPresDir.MaxLength = 50
            Me.Columns.Add(Me.dcEMailPresDir)
            Me.dcCodFisPresDel = New DataColumn("CodFisPresDel", GetType(String), Nothing, MappingType.Element)
            Me.dcCodFisPresDel.MaxLength = 16
            Me.Columns.Add(Me.dcCodFisPresDel)
            Me.dcCodComResPresDel = New DataColumn("CodComResPresDel", GetType(String), Nothing, MappingType.Element)
            Me.dcCodComResPresDel.MaxLength = 4
            Me.Columns.Add(Me.dcCodComResPresDel)
            Me.dcComResPresDel = New DataColumn("ComResPresDel", GetType(String), Nothing, MappingType.Element)
            Me.dcComResPresDel.MaxLength = 28
            Me.Columns.Add(Me.dcComResPresDel)
            Me.dcPrResPresDel = New DataColumn("PrResPresDel", GetType(String), Nothing, MappingType.Element)
            Me.dcPrResPresDel.MaxLength = 2
            Me.Columns.Add(Me.dcPrResPresDel)
            Me.dcCapResPresDel = New DataColumn("CapResPresDel", GetType(String), Nothing, MappingType.Element)
            Me.dcCapResPresDel.MaxLength = 5
            Me.Columns.Add(Me.dcCapResPresDel)
            Me.dcIndResPresDel = New DataColumn("IndResPresDel", GetType(String), Nothing, MappingType.Element)
            Me.dcIndResPresDel.MaxLength = 30
            Me.Columns.Add(Me.dcIndResPresDel)
            Me.dcTelefonoPresDel = New DataColumn("TelefonoPresDel", GetType(String), Nothing, MappingType.Element)
            Me.dcTelefonoPresDel.MaxLength = 12
            Me.Columns.Add(Me.dcTelefonoPresDel)
            Me.dcEMailPresDel = New DataColumn("EMailPresDel", GetType(String), Nothing, MappingType.Element)
            Me.dcEMailPresDel.MaxLength = 50
            Me.Columns.Add(Me.dcEMailPresDel)
            Me.dcInsManProf = New DataColumn("InsManProf", GetType(Short), Nothing, MappingType.Element)
            ' InsManProf is a nullable Short at ordinal 407.
            Me.Columns.Add(Me.dcInsManProf)
            Me.dcDataUltimoPeriodo = New DataColumn("DataUltimoPeriodo", GetType(String), Nothing, MappingType.Element)
            ' DataUltimoPeriodo is the last column, at ordinal 408, which gives the table 409
            ' columns. A new column added after it would take ordinal 409 without moving any
            ' existing one.
            Me.dcDataUltimoPeriodo.MaxLength = 8
            Me.Columns.Add(Me.dcDataUltimoPeriodo)
            ' The third argument True makes this constraint the table's PrimaryKey, which sets
            ' AllowDBNull False on KeyDic and Sys_NumArc. A second row with the same pair throws
            ' ConstraintException, with text compared under the table's CaseSensitive setting. The
            ' constraint must come after both columns are added. A second constraint named
            ' UqcBIL_301 would throw DuplicateNameException.
            Me.Constraints.Add(New UniqueConstraint("UqcBIL_301", New DataColumn() {Me.dcKeyDic, Me.dcSys_NumArc}, True))
        End Sub
    End Class
End Class
