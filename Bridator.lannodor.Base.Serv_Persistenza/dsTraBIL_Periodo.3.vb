Partial Public Class dsTraBIL_Periodo
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_001DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the schema of this table: every column with bridator type and width, then the key.
        ''' Columns.Add gives each column the next ordinal, so the order here fixes the column
        ''' positions. Code that reads a row by index, or relies on column order, depends on that
        ''' sequence. Inserting, removing or moving a column shifts the ordinal of every column
        ''' after it. Adding two columns with the same name makes Columns.Add throw
        ''' DuplicateNameException.
        ''' </summary>
        Private Sub InitClass()
            ' FLAG is added first, so bridator ordinal is 0. DatVar is 1, OraVar is 2, FlagEdit is 3
            ' and KeyDic is 4.
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(System.String))
            ' MaxLength only applies to string columns. Storing a longer string in a row is
            ' rejected with an exception; the value is not cut short. With a width of 1, a
            ' two-character value such as "SI" fails.
            Me.dcFLAG.MaxLength = 1
            ' Columns.Add attaches dcFLAG to this table and appends it after the columns already
            ' present. A DataColumn can belong to only one table, so adding this same instance to
            ' a second table throws ArgumentException. If any Add in this method throws, the
            ' columns added before it stay in the table, and the fields assigned after the failing
            ' step keep whatever they held before.
            MyBase.Columns.Add(Me.dcFLAG)

            ' DatVar holds at most 6 characters, while DatVarOmn, DatVarAmm and Var_Data allow 8.
            ' An 8-character value taken from one of those columns will not fit here.
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(System.String))
            ' MaxLength is compared with the length of the .NET string, so it counts characters,
            ' not bytes. "ABCDEF" fits DatVar exactly, and "ABCDEFG" throws when assigned to a
            ' row. The limit is set while the column belongs to no table, so there is no existing
            ' data it has to be checked against.
            Me.dcDatVar.MaxLength = 6
            ' Once added, DatVar can be read as row("DatVar"), row(dcDatVar) or row(1). The first
            ' two keep working if the column order changes. The index form returns whatever column
            ' happens to sit at position 1.
            MyBase.Columns.Add(Me.dcDatVar)

            ' OraVar holds at most 4 characters, while OraVarOmn, OraVarAmm and Var_Ora allow 6.
            ' Copying between these columns needs the value to be 4 characters or fewer.
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(System.String))
            ' Spaces count toward the limit like any other character. "930" and "0930" both fit,
            ' but a padded " 0930" is five characters and is rejected, not trimmed.
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)

            ' FlagEdit has neither the "PK" flag nor any constraint. It accepts DBNull, the empty
            ' string or any single character, and any number of rows may hold the same value.
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(System.String))
            ' A MaxLength of 1 means one UTF-16 code unit. A character outside the Basic
            ' Multilingual Plane takes two code units in a .NET string, so it does not fit a
            ' one-character column and the assignment throws.
            Me.dcFlagEdit.MaxLength = 1
            ' FlagEdit takes ordinal 3, the last position before KeyDic. A column inserted above
            ' this point also moves KeyDic to a higher ordinal. The constraint added at the end of
            ' the method still finds KeyDic, because it refers to the column through dcKeyDic.
            MyBase.Columns.Add(Me.dcFlagEdit)

            ' KeyDic is the only column in the unique constraint added at the end of this method.
            ' Two rows may share every other PK-flagged column, but never the same KeyDic. A key
            ' holds at most 4 characters.
            Me.dcKeyDic = New Global.System.Data.DataColumn("KeyDic", GetType(System.String))
            ' The width check runs when a value is assigned, before uniqueness comes into play.
            ' "ABCDE" is rejected for its length even if no row holds it. "ABCD" passes this check
            ' and must then be unique among the KeyDic values of the table.
            Me.dcKeyDic.MaxLength = 4
            ' The "PK" entry is only an extended property. ADO.NET attaches no constraint or null
            ' check to it; only code that reads ExtendedProperties sees it. ExtendedProperties.Add
            ' throws if "PK" is already present, so this line cannot run twice on the same column.
            Me.dcKeyDic.ExtendedProperties.Add("PK", True)
            ' The constraint at the end of the method receives this DataColumn object through
            ' dcKeyDic, not ordinal 4. Moving this block elsewhere in the method would change what
            ' row(4) returns, but the key would still be KeyDic.
            MyBase.Columns.Add(Me.dcKeyDic)

            ' KeyRagSoc allows 40 characters and Denom1 allows 60. A Denom1 value longer than 40
            ' characters cannot be stored in KeyRagSoc.
            Me.dcKeyRagSoc = New Global.System.Data.DataColumn("KeyRagSoc", GetType(System.String))
            ' Like every flagged column except KeyDic, KeyRagSoc may hold DBNull and may repeat
            ' across rows. On assignment, the only rule checked here is its 40-character width.
            Me.dcKeyRagSoc.MaxLength = 40
            ' ExtendedProperties is a PropertyCollection, which is a Hashtable, and the flag is
            ' stored as the Boolean True. A column that never got the flag, such as ParIva, has no
            ' "PK" key at all. ExtendedProperties("PK") on that column returns Nothing, not False,
            ' so a check has to handle both outcomes.
            Me.dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyRagSoc)

            ' KeyCodFis allows 17 characters, but CodFis and every per-person CodFis column allow
            ' 16. A 17-character KeyCodFis value does not fit any of them.
            Me.dcKeyCodFis = New Global.System.Data.DataColumn("KeyCodFis", GetType(System.String))
            Me.dcKeyCodFis.MaxLength = 17
            ' Counting through the method, 17 columns get the "PK" flag, from KeyDic at ordinal 4
            ' to CodAnag at ordinal 27. Only KeyDic is tied to a constraint, so the flag on the
            ' other 16 changes nothing in how the DataTable validates rows.
            Me.dcKeyCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyCodFis)

            ' TipoSoc is Int16, so only values from -32768 to 32767 can be stored. It carries the
            ' "PK" flag but is not part of the unique constraint, and it still accepts DBNull.
            Me.dcTipoSoc = New Global.System.Data.DataColumn("TipoSoc", GetType(System.Int16))
            ' A value reaches an Int16 column through conversion. Assigning the String "12" stores
            ' the number 12. Assigning "abc", or the number 40000, cannot be converted to Int16,
            ' and the assignment throws ArgumentException, leaving the old value in place.
            Me.dcTipoSoc.ExtendedProperties.Add("PK", True)
            ' No MaxLength is set on TipoSoc or on any other numeric column in the method. A
            ' numeric column's only bound is the range of its type. TipoSoc itself lands at
            ' ordinal 7.
            MyBase.Columns.Add(Me.dcTipoSoc)

            ' ParIva is plain text of at most 11 characters. No format or digit check happens on
            ' assignment.
            Me.dcParIva = New Global.System.Data.DataColumn("ParIva", GetType(System.String))
            Me.dcParIva.MaxLength = 11
            ' ParIva lands at ordinal 8, between TipoSoc and CodFis. It has no "PK" entry, so a
            ' scan of ExtendedProperties for that flag passes over it.
            MyBase.Columns.Add(Me.dcParIva)

            ' At 16 characters, CodFis has the same width as ProfCF and the CodFis columns of each
            ' person block. Values copy between them without hitting the limit.
            Me.dcCodFis = New Global.System.Data.DataColumn("CodFis", GetType(System.String))
            Me.dcCodFis.MaxLength = 16
            ' CodFis takes ordinal 9, three places after KeyCodFis at ordinal 6. It carries no
            ' flag, so two rows may hold the same CodFis and it may be left as DBNull.
            MyBase.Columns.Add(Me.dcCodFis)

            ' SubIns is a one-character string with no flag. DBNull and the empty string are
            ' separate states in a DataRow. The column accepts either, and a test with IsNull
            ' returns True only for DBNull.
            Me.dcSubIns = New Global.System.Data.DataColumn("SubIns", GetType(System.String))
            Me.dcSubIns.MaxLength = 1
            MyBase.Columns.Add(Me.dcSubIns)

            ' Denom1 and the Filler01 column that follows both allow 60 characters.
            Me.dcDenom1 = New Global.System.Data.DataColumn("Denom1", GetType(System.String))
            Me.dcDenom1.MaxLength = 60
            ' Denom1 takes ordinal 11. Its 60-character limit is shared by Filler01, DescrAtt,
            ' DenomCapo, DesUfficio, DenGruppoSoc and each ConformitaDes column, so text moves
            ' between any of these without a length failure.
            MyBase.Columns.Add(Me.dcDenom1)

            ' Filler01 is the only Filler column that is 60 characters wide. Filler02 to Filler12,
            ' Filler15 to Filler20 and Filler22 are 12 characters wide. Filler13, Filler14 and
            ' Filler21 are Int16. Code that treats every Filler the same way has to allow for all
            ' three shapes.
            Me.dcFiller01 = New Global.System.Data.DataColumn("Filler01", GetType(System.String))
            Me.dcFiller01.MaxLength = 60
            MyBase.Columns.Add(Me.dcFiller01)

            ' ReddIrap is Int16 and flagged "PK" like TipoSoc. Being outside the unique
            ' constraint, it neither has to be unique nor non-null.
            Me.dcReddIrap = New Global.System.Data.DataColumn("ReddIrap", GetType(System.Int16))
            Me.dcReddIrap.ExtendedProperties.Add("PK", True)
            ' ReddIrap lands at ordinal 13, right after Filler01. It starts an unbroken run of
            ' twelve flagged columns that ends with PrgTipoDichRed at ordinal 24.
            MyBase.Columns.Add(Me.dcReddIrap)

            ' TipoDich, TipoDichIrap, TipoDichCNM and TipoDichSemp770 are all Int16 and all
            ' flagged "PK". None of them takes part in the constraint on KeyDic.
            Me.dcTipoDich = New Global.System.Data.DataColumn("TipoDich", GetType(System.Int16))
            ' An Int16 column compares and sorts as numbers. In a DataView sorted on TipoDich, 10
            ' comes after 9. That is not the case for the String columns of this table, such as
            ' ImpDal.
            Me.dcTipoDich.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcTipoDich)

            ' No column in this method sets DefaultValue. A row created with NewRow therefore
            ' holds DBNull in TipoDichIrap, as in every other column, until something is assigned.
            ' Sys_Identity is the only column filled in when the row is created, by its
            ' auto-increment.
            Me.dcTipoDichIrap = New Global.System.Data.DataColumn("TipoDichIrap", GetType(System.Int16))
            Me.dcTipoDichIrap.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcTipoDichIrap)

            Me.dcTipoDichCNM = New Global.System.Data.DataColumn("TipoDichCNM", GetType(System.Int16))
            ' TipoDichCNM at ordinal 16 and PrgTipoDichCNM at ordinal 22 are separate Int16
            ' columns. Writing to one leaves the other unchanged, and no constraint compares them.
            Me.dcTipoDichCNM.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcTipoDichCNM)

            Me.dcTipoDichSemp770 = New Global.System.Data.DataColumn("TipoDichSemp770", GetType(System.Int16))
            Me.dcTipoDichSemp770.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcTipoDichSemp770)

            ' CorrIntParz770 is a one-character string flagged "PK". Like every flagged column
            ' except KeyDic, it allows DBNull.
            Me.dcCorrIntParz770 = New Global.System.Data.DataColumn("CorrIntParz770", GetType(System.String))
            Me.dcCorrIntParz770.MaxLength = 1
            ' CorrIntParz770 and Simulazione are the only one-character columns that carry the
            ' "PK" flag. Every other flagged string column is at least four characters wide.
            Me.dcCorrIntParz770.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcCorrIntParz770)

            ' ImpDal and ImpAl are 8-character strings, not numbers or dates. Any text up to 8
            ' characters is accepted; the content is not checked.
            Me.dcImpDal = New Global.System.Data.DataColumn("ImpDal", GetType(System.String))
            Me.dcImpDal.MaxLength = 8
            ' ImpDal and ImpAl are strings, so any sort or comparison on them follows text order.
            ' "9" sorts after "10" unless both are padded to the same width, as with "00000009"
            ' against "00000010", which then sort in numeric order.
            Me.dcImpDal.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcImpDal)

            Me.dcImpAl = New Global.System.Data.DataColumn("ImpAl", GetType(System.String))
            Me.dcImpAl.MaxLength = 8
            ' ImpAl follows ImpDal at ordinal 20. No constraint relates the two columns, so the
            ' table accepts any pair of values up to 8 characters each, whatever their relative
            ' order.
            Me.dcImpAl.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcImpAl)

            ' Simulazione is a one-character string carrying the "PK" flag.
            Me.dcSimulazione = New Global.System.Data.DataColumn("Simulazione", GetType(System.String))
            Me.dcSimulazione.MaxLength = 1
            ' Simulazione takes ordinal 21. AllowDBNull keeps its default of True here, as it does
            ' for every flagged column except KeyDic.
            Me.dcSimulazione.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcSimulazione)

            ' PrgTipoDichCNM, PrgTipoDichIrap and PrgTipoDichRed are Int16 columns flagged "PK".
            ' They share the Int16 range limit of -32768 to 32767.
            Me.dcPrgTipoDichCNM = New Global.System.Data.DataColumn("PrgTipoDichCNM", GetType(System.Int16))
            ' PrgTipoDichCNM takes ordinal 22, PrgTipoDichIrap 23 and PrgTipoDichRed 24. The last
            ' of these closes the run of flagged columns that began with ReddIrap at 13.
            Me.dcPrgTipoDichCNM.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcPrgTipoDichCNM)

            Me.dcPrgTipoDichIrap = New Global.System.Data.DataColumn("PrgTipoDichIrap", GetType(System.Int16))
            Me.dcPrgTipoDichIrap.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcPrgTipoDichIrap)

            Me.dcPrgTipoDichRed = New Global.System.Data.DataColumn("PrgTipoDichRed", GetType(System.Int16))
            Me.dcPrgTipoDichRed.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcPrgTipoDichRed)

            ' DatVarOmn (8) and OraVarOmn (6) are wider than DatVar (6) and OraVar (4) at the top
            ' of the table.
            Me.dcDatVarOmn = New Global.System.Data.DataColumn("DatVarOmn", GetType(System.String))
            ' DatVarOmn takes ordinal 25 and OraVarOmn 26. An eight-character value such as
            ' "ABCDEFGH" fits DatVarOmn but is two characters too long for DatVar at ordinal 1.
            Me.dcDatVarOmn.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarOmn)

            Me.dcOraVarOmn = New Global.System.Data.DataColumn("OraVarOmn", GetType(System.String))
            Me.dcOraVarOmn.MaxLength = 6
            MyBase.Columns.Add(Me.dcOraVarOmn)

            ' CodAnag is 12 characters, the same width as CodAnaAmm, CodAnaPres and every other
            ' CodAna column. It is the last column carrying the "PK" flag.
            Me.dcCodAnag = New Global.System.Data.DataColumn("CodAnag", GetType(System.String))
            Me.dcCodAnag.MaxLength = 12
            ' At ordinal 27, CodAnag is the only 12-character column that carries the flag. The
            ' CodAna columns of the same width, from CodAnaAmm onward, carry none.
            Me.dcCodAnag.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcCodAnag)

            Me.dcNoGestAnag = New Global.System.Data.DataColumn("NoGestAnag", GetType(System.String))
            ' NoGestAnag takes ordinal 28, right after CodAnag, and holds one character or DBNull.
            Me.dcNoGestAnag.MaxLength = 1
            MyBase.Columns.Add(Me.dcNoGestAnag)

            ' Each CodCom column in this table is 4 characters, and each matching Com column is
            ' 28. That holds for CodComLeg/ComLeg here and for the per-person birth and residence
            ' pairs further down.
            Me.dcCodComLeg = New Global.System.Data.DataColumn("CodComLeg", GetType(System.String))
            Me.dcCodComLeg.MaxLength = 4
            ' CodComLeg takes ordinal 29 and ComLeg 30. They are independent columns: a row may
            ' hold a CodComLeg with a DBNull ComLeg, or the reverse, and nothing checks that the
            ' two agree.
            MyBase.Columns.Add(Me.dcCodComLeg)

            Me.dcComLeg = New Global.System.Data.DataColumn("ComLeg", GetType(System.String))
            Me.dcComLeg.MaxLength = 28
            MyBase.Columns.Add(Me.dcComLeg)

            ' ProLeg is 2 characters, like PrRes in every person block and SiglaProvincia.
            Me.dcProLeg = New Global.System.Data.DataColumn("ProLeg", GetType(System.String))
            Me.dcProLeg.MaxLength = 2
            ' ProLeg lands at ordinal 31. A single-character value fits too, because MaxLength
            ' sets an upper bound only, with no minimum length.
            MyBase.Columns.Add(Me.dcProLeg)

            ' IndLeg allows 40 characters, but ProfIndFis and every IndRes column allow only 30.
            ' An IndLeg value of 31 to 40 characters cannot be copied into those columns.
            Me.dcIndLeg = New Global.System.Data.DataColumn("IndLeg", GetType(System.String))
            ' IndLeg takes ordinal 32. A value of exactly 40 characters is accepted, and one of 41
            ' throws.
            Me.dcIndLeg.MaxLength = 40
            MyBase.Columns.Add(Me.dcIndLeg)

            ' CapLeg is 5 characters, like ProfCapFis and every CapRes column.
            Me.dcCapLeg = New Global.System.Data.DataColumn("CapLeg", GetType(System.String))
            ' CapLeg is a string, so leading zeros survive. A five-character value such as "00123"
            ' keeps all five characters, whereas an Int16 column would store 123.
            Me.dcCapLeg.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapLeg)

            ' PreTel (4) and NumTel (8) add up to 12, the width of Telefono. The two parts joined
            ' together fit that column exactly.
            Me.dcPreTel = New Global.System.Data.DataColumn("PreTel", GetType(System.String))
            ' PreTel takes ordinal 34 and NumTel 35. Each column checks only its own length, so a
            ' 12-character value cannot be split across them by the table itself.
            Me.dcPreTel.MaxLength = 4
            MyBase.Columns.Add(Me.dcPreTel)

            Me.dcNumTel = New Global.System.Data.DataColumn("NumTel", GetType(System.String))
            Me.dcNumTel.MaxLength = 8
            MyBase.Columns.Add(Me.dcNumTel)

            ' CodPro1 (2), DesPro1 (20) and NumRea1 (7) are repeated later as CodPro2, DesPro2 and
            ' NumRea2, with the same widths.
            Me.dcCodPro1 = New Global.System.Data.DataColumn("CodPro1", GetType(System.String))
            ' CodPro1 takes ordinal 36, DesPro1 37 and NumRea1 38. The second set, CodPro2 to
            ' NumRea2, sits much later at ordinals 132 to 134, so the two sets are not one
            ' contiguous range of ordinals.
            Me.dcCodPro1.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodPro1)

            Me.dcDesPro1 = New Global.System.Data.DataColumn("DesPro1", GetType(System.String))
            Me.dcDesPro1.MaxLength = 20
            MyBase.Columns.Add(Me.dcDesPro1)

            Me.dcNumRea1 = New Global.System.Data.DataColumn("NumRea1", GetType(System.String))
            Me.dcNumRea1.MaxLength = 7
            MyBase.Columns.Add(Me.dcNumRea1)

            ' CapSocEuro, NumAzioni and CapVersEuro are System.Decimal with no width limit. They
            ' hold up to 28 significant digits, and a value beyond that range cannot be stored.
            Me.dcCapSocEuro = New Global.System.Data.DataColumn("CapSocEuro", GetType(System.Decimal))
            ' A Decimal column keeps the scale of the value assigned. 100.50 is stored as 100.50
            ' and 100.5 as 100.5; the two compare as equal even though their text forms differ.
            ' CapSocEuro itself takes ordinal 39.
            MyBase.Columns.Add(Me.dcCapSocEuro)

            Me.dcNumAzioni = New Global.System.Data.DataColumn("NumAzioni", GetType(System.Decimal))
            ' NumAzioni is Decimal, not an integer type, so a fractional value such as 2.5 is
            ' stored as given rather than rejected or rounded. It takes ordinal 40.
            MyBase.Columns.Add(Me.dcNumAzioni)

            ' SotCapitale sits among the Decimal columns but is an 8-character string. Using it in
            ' arithmetic requires parsing first.
            Me.dcSotCapitale = New Global.System.Data.DataColumn("SotCapitale", GetType(System.String))
            Me.dcSotCapitale.MaxLength = 8
            ' SotCapitale at ordinal 41 sits between NumAzioni at 40 and CapVersEuro at 42. The
            ' Decimal columns CapSocEuro, NumAzioni and CapVersEuro therefore do not occupy
            ' consecutive ordinals.
            MyBase.Columns.Add(Me.dcSotCapitale)

            Me.dcCapVersEuro = New Global.System.Data.DataColumn("CapVersEuro", GetType(System.Decimal))
            ' Like CapSocEuro, CapVersEuro accepts negative values and zero. A Decimal column has
            ' no range check beyond the limits of the type.
            MyBase.Columns.Add(Me.dcCapVersEuro)

            ' ComCamCom allows 32 characters, wider than the 28 used by the other Com columns.
            Me.dcComCamCom = New Global.System.Data.DataColumn("ComCamCom", GetType(System.String))
            ' ComCamCom takes ordinal 43 and NomeTrib 44. A ComCamCom value of 29 to 32 characters
            ' cannot be copied into NomeTrib or any 28-character Com column.
            Me.dcComCamCom.MaxLength = 32
            MyBase.Columns.Add(Me.dcComCamCom)

            Me.dcNomeTrib = New Global.System.Data.DataColumn("NomeTrib", GetType(System.String))
            Me.dcNomeTrib.MaxLength = 28
            MyBase.Columns.Add(Me.dcNomeTrib)

            ' QuotaBorsa is a one-character string, like the other single-character flag columns
            ' in this table.
            Me.dcQuotaBorsa = New Global.System.Data.DataColumn("QuotaBorsa", GetType(System.String))
            ' QuotaBorsa takes ordinal 45 and accepts DBNull, the empty string or one character.
            Me.dcQuotaBorsa.MaxLength = 1
            MyBase.Columns.Add(Me.dcQuotaBorsa)

            ' AlboCooperativo allows 10 characters, the same width as NumeroAlbo and Var_SiglaOp.
            Me.dcAlboCooperativo = New Global.System.Data.DataColumn("AlboCooperativo", GetType(System.String))
            ' AlboCooperativo takes ordinal 46. A value of exactly 10 characters fits, and an
            ' eleventh character throws.
            Me.dcAlboCooperativo.MaxLength = 10
            MyBase.Columns.Add(Me.dcAlboCooperativo)

            ' SocDir allows 40 characters, the same width as KeyRagSoc and Estero.
            Me.dcSocDir = New Global.System.Data.DataColumn("SocDir", GetType(System.String))
            ' SocDir takes ordinal 47 and has no flag or constraint, so it may repeat and may be
            ' DBNull.
            Me.dcSocDir.MaxLength = 40
            MyBase.Columns.Add(Me.dcSocDir)

            Me.dcCodiceAtti = New Global.System.Data.DataColumn("CodiceAtti", GetType(System.String))
            ' CodiceAtti takes ordinal 48 and holds six characters. DescrAtt, next at 49, allows
            ' sixty. No constraint links the two columns.
            Me.dcCodiceAtti.MaxLength = 6
            MyBase.Columns.Add(Me.dcCodiceAtti)

            Me.dcDescrAtt = New Global.System.Data.DataColumn("DescrAtt", GetType(System.String))
            Me.dcDescrAtt.MaxLength = 60
            MyBase.Columns.Add(Me.dcDescrAtt)

            Me.dcDenomCapo = New Global.System.Data.DataColumn("DenomCapo", GetType(System.String))
            ' DenomCapo takes ordinal 50 with a 60-character limit, the same as DescrAtt right
            ' before it.
            Me.dcDenomCapo.MaxLength = 60
            MyBase.Columns.Add(Me.dcDenomCapo)

            ' CodEst is 3 characters, the same width as CodUfficio and CodiceValuta.
            Me.dcCodEst = New Global.System.Data.DataColumn("CodEst", GetType(System.String))
            ' CodEst takes ordinal 51 and Estero 52. Their widths of 3 and 40 are checked
            ' separately, and the table does not require both to be filled.
            Me.dcCodEst.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodEst)

            Me.dcEstero = New Global.System.Data.DataColumn("Estero", GetType(System.String))
            Me.dcEstero.MaxLength = 40
            MyBase.Columns.Add(Me.dcEstero)

            ' IndicazioneXBRL is Int16 rather than a string flag. It accepts only whole numbers in
            ' the Int16 range, or DBNull.
            Me.dcIndicazioneXBRL = New Global.System.Data.DataColumn("IndicazioneXBRL", GetType(System.Int16))
            ' IndicazioneXBRL takes ordinal 53. Sorting on it is numeric, and in an ascending
            ' DataView sort the rows holding DBNull come before the rows holding numbers.
            MyBase.Columns.Add(Me.dcIndicazioneXBRL)

            Me.dcSocLiquida = New Global.System.Data.DataColumn("SocLiquida", GetType(System.String))
            ' SocLiquida takes ordinal 54 and SocUnico 55. Each column holds one character or
            ' DBNull.
            Me.dcSocLiquida.MaxLength = 1
            MyBase.Columns.Add(Me.dcSocLiquida)

            Me.dcSocUnico = New Global.System.Data.DataColumn("SocUnico", GetType(System.String))
            Me.dcSocUnico.MaxLength = 1
            MyBase.Columns.Add(Me.dcSocUnico)

            ' Filler02 through Filler12 are each 12-character strings. Filler13 and Filler14,
            ' which follow, are Int16.
            Me.dcFiller02 = New Global.System.Data.DataColumn("Filler02", GetType(System.String))
            ' Filler02 takes ordinal 56. Counting on one per column, Filler12 lands at 66,
            ' Filler13 at 67 and Filler14 at 68.
            Me.dcFiller02.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller02)

            Me.dcFiller03 = New Global.System.Data.DataColumn("Filler03", GetType(System.String))
            Me.dcFiller03.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller03)

            Me.dcFiller04 = New Global.System.Data.DataColumn("Filler04", GetType(System.String))
            Me.dcFiller04.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller04)

            Me.dcFiller05 = New Global.System.Data.DataColumn("Filler05", GetType(System.String))
            Me.dcFiller05.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller05)

            Me.dcFiller06 = New Global.System.Data.DataColumn("Filler06", GetType(System.String))
            Me.dcFiller06.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller06)

            Me.dcFiller07 = New Global.System.Data.DataColumn("Filler07", GetType(System.String))
            Me.dcFiller07.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller07)

            Me.dcFiller08 = New Global.System.Data.DataColumn("Filler08", GetType(System.String))
            Me.dcFiller08.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller08)

            Me.dcFiller09 = New Global.System.Data.DataColumn("Filler09", GetType(System.String))
            Me.dcFiller09.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller09)

            Me.dcFiller10 = New Global.System.Data.DataColumn("Filler10", GetType(System.String))
            Me.dcFiller10.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller10)

            Me.dcFiller11 = New Global.System.Data.DataColumn("Filler11", GetType(System.String))
            Me.dcFiller11.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller11)

            Me.dcFiller12 = New Global.System.Data.DataColumn("Filler12", GetType(System.String))
            Me.dcFiller12.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller12)

            ' Filler13 and Filler14 are Int16, so unlike the other Filler columns they do not take
            ' text.
            Me.dcFiller13 = New Global.System.Data.DataColumn("Filler13", GetType(System.Int16))
            ' Filler13 accepts only whole numbers in the Int16 range, or DBNull. Text that is not
            ' a number throws ArgumentException here, whereas a 12-character Filler column would
            ' store it.
            MyBase.Columns.Add(Me.dcFiller13)

            Me.dcFiller14 = New Global.System.Data.DataColumn("Filler14", GetType(System.Int16))
            MyBase.Columns.Add(Me.dcFiller14)

            ' EMail allows 50 characters. Every other e-mail column in the table has the same
            ' width: ProfEMail and each EMail column of the person blocks.
            Me.dcEMail = New Global.System.Data.DataColumn("EMail", GetType(System.String))
            ' EMail takes ordinal 69. Any text up to 50 characters is accepted; no format check
            ' runs on assignment.
            Me.dcEMail.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMail)

            Me.dcNonInviareMail = New Global.System.Data.DataColumn("NonInviareMail", GetType(System.String))
            ' NonInviareMail takes ordinal 70 and holds one character or DBNull.
            Me.dcNonInviareMail.MaxLength = 1
            MyBase.Columns.Add(Me.dcNonInviareMail)

            ' TipoAmm is Int16. The DatVarAmm/OraVarAmm pair after it has the 8/6 widths of
            ' DatVarOmn/OraVarOmn.
            Me.dcTipoAmm = New Global.System.Data.DataColumn("TipoAmm", GetType(System.Int16))
            ' TipoAmm takes ordinal 71. DatVarAmm and OraVarAmm follow at 72 and 73.
            MyBase.Columns.Add(Me.dcTipoAmm)

            Me.dcDatVarAmm = New Global.System.Data.DataColumn("DatVarAmm", GetType(System.String))
            Me.dcDatVarAmm.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatVarAmm)

            Me.dcOraVarAmm = New Global.System.Data.DataColumn("OraVarAmm", GetType(System.String))
            Me.dcOraVarAmm.MaxLength = 6
            MyBase.Columns.Add(Me.dcOraVarAmm)

            ' From here on, each person has a Cogn and a Nome column of 20 characters each, plus a
            ' CodAna column of 12. Sharing these widths lets a name move from one role to another
            ' without hitting a length limit.
            Me.dcCognAmm = New Global.System.Data.DataColumn("CognAmm", GetType(System.String))
            ' CognAmm takes ordinal 74, NomeAmm 75 and CodAnaAmm 76. This is the first of the
            ' 20/20/12 blocks.
            Me.dcCognAmm.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognAmm)

            Me.dcNomeAmm = New Global.System.Data.DataColumn("NomeAmm", GetType(System.String))
            Me.dcNomeAmm.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeAmm)

            Me.dcCodAnaAmm = New Global.System.Data.DataColumn("CodAnaAmm", GetType(System.String))
            Me.dcCodAnaAmm.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaAmm)

            ' CognLiq, NomeLiq and CodAnaLiq follow the 20/20/12 pattern, without a signature flag
            ' in between.
            Me.dcCognLiq = New Global.System.Data.DataColumn("CognLiq", GetType(System.String))
            ' CognLiq, NomeLiq and CodAnaLiq take ordinals 77 to 79, directly after the Amm block.
            Me.dcCognLiq.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognLiq)

            Me.dcNomeLiq = New Global.System.Data.DataColumn("NomeLiq", GetType(System.String))
            Me.dcNomeLiq.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeLiq)

            Me.dcCodAnaLiq = New Global.System.Data.DataColumn("CodAnaLiq", GetType(System.String))
            Me.dcCodAnaLiq.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaLiq)

            ' CognPres takes ordinal 80 and NomePres 81. FirmaDocPDFPres is at 82 and CodAnaPres
            ' at 83.
            Me.dcCognPres = New Global.System.Data.DataColumn("CognPres", GetType(System.String))
            Me.dcCognPres.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognPres)

            Me.dcNomePres = New Global.System.Data.DataColumn("NomePres", GetType(System.String))
            Me.dcNomePres.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomePres)

            ' FirmaDocPDFPres is a one-character column placed between NomePres and CodAnaPres.
            ' CodAnaPres therefore comes one ordinal later than it would without the flag.
            Me.dcFirmaDocPDFPres = New Global.System.Data.DataColumn("FirmaDocPDFPres", GetType(System.String))
            Me.dcFirmaDocPDFPres.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaDocPDFPres)

            Me.dcCodAnaPres = New Global.System.Data.DataColumn("CodAnaPres", GetType(System.String))
            Me.dcCodAnaPres.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaPres)

            ' The AmmiDel block has the same layout as Pres: surname, name, the one-character
            ' FirmaDocPDFAmmiDel, then CodAnaAmmiDel.
            Me.dcCognAmmiDel = New Global.System.Data.DataColumn("CognAmmiDel", GetType(System.String))
            ' The AmmiDel block occupies ordinals 84 to 87, with FirmaDocPDFAmmiDel at 86.
            Me.dcCognAmmiDel.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognAmmiDel)

            Me.dcNomeAmmiDel = New Global.System.Data.DataColumn("NomeAmmiDel", GetType(System.String))
            Me.dcNomeAmmiDel.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeAmmiDel)

            Me.dcFirmaDocPDFAmmiDel = New Global.System.Data.DataColumn("FirmaDocPDFAmmiDel", GetType(System.String))
            Me.dcFirmaDocPDFAmmiDel.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaDocPDFAmmiDel)

            Me.dcCodAnaAmmiDel = New Global.System.Data.DataColumn("CodAnaAmmiDel", GetType(System.String))
            Me.dcCodAnaAmmiDel.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaAmmiDel)

            ' The AmmiDis block has only surname, name and CodAna, with no signature flag column.
            Me.dcCognAmmiDis = New Global.System.Data.DataColumn("CognAmmiDis", GetType(System.String))
            ' The AmmiDis block occupies ordinals 88 to 90. With no flag column, it is one column
            ' shorter than the AmmiDel block.
            Me.dcCognAmmiDis.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognAmmiDis)

            Me.dcNomeAmmiDis = New Global.System.Data.DataColumn("NomeAmmiDis", GetType(System.String))
            Me.dcNomeAmmiDis.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeAmmiDis)

            Me.dcCodAnaAmmiDis = New Global.System.Data.DataColumn("CodAnaAmmiDis", GetType(System.String))
            Me.dcCodAnaAmmiDis.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaAmmiDis)

            ' AmmiCon1 to AmmiCon5 repeat the same four columns. Their signature flags are named
            ' FirmaDocPDF01 to FirmaDocPDF05 rather than after AmmiCon, so the number in the name
            ' is what links a flag to bridator block.
            Me.dcCognAmmiCon1 = New Global.System.Data.DataColumn("CognAmmiCon1", GetType(System.String))
            ' AmmiCon1 starts at ordinal 91. Each of the five blocks has four columns, so block n
            ' begins at 91 + 4 × (n − 1). AmmiCon3 starts at 99, and AmmiCon5 at 107, ending with
            ' CodAnaAmmiCon5 at 110.
            Me.dcCognAmmiCon1.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognAmmiCon1)

            Me.dcNomeAmmiCon1 = New Global.System.Data.DataColumn("NomeAmmiCon1", GetType(System.String))
            Me.dcNomeAmmiCon1.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeAmmiCon1)

            Me.dcFirmaDocPDF01 = New Global.System.Data.DataColumn("FirmaDocPDF01", GetType(System.String))
            ' FirmaDocPDF01 takes ordinal 93, the third column of the AmmiCon1 block. Like
            ' FirmaDocPDFPres, it holds one character or DBNull.
            Me.dcFirmaDocPDF01.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaDocPDF01)

            Me.dcCodAnaAmmiCon1 = New Global.System.Data.DataColumn("CodAnaAmmiCon1", GetType(System.String))
            Me.dcCodAnaAmmiCon1.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaAmmiCon1)

            Me.dcCognAmmiCon2 = New Global.System.Data.DataColumn("CognAmmiCon2", GetType(System.String))
            Me.dcCognAmmiCon2.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognAmmiCon2)

            Me.dcNomeAmmiCon2 = New Global.System.Data.DataColumn("NomeAmmiCon2", GetType(System.String))
            Me.dcNomeAmmiCon2.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeAmmiCon2)

            Me.dcFirmaDocPDF02 = New Global.System.Data.DataColumn("FirmaDocPDF02", GetType(System.String))
            Me.dcFirmaDocPDF02.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaDocPDF02)

            Me.dcCodAnaAmmiCon2 = New Global.System.Data.DataColumn("CodAnaAmmiCon2", GetType(System.String))
            Me.dcCodAnaAmmiCon2.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaAmmiCon2)

            Me.dcCognAmmiCon3 = New Global.System.Data.DataColumn("CognAmmiCon3", GetType(System.String))
            Me.dcCognAmmiCon3.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognAmmiCon3)

            Me.dcNomeAmmiCon3 = New Global.System.Data.DataColumn("NomeAmmiCon3", GetType(System.String))
            Me.dcNomeAmmiCon3.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeAmmiCon3)

            Me.dcFirmaDocPDF03 = New Global.System.Data.DataColumn("FirmaDocPDF03", GetType(System.String))
            Me.dcFirmaDocPDF03.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaDocPDF03)

            Me.dcCodAnaAmmiCon3 = New Global.System.Data.DataColumn("CodAnaAmmiCon3", GetType(System.String))
            Me.dcCodAnaAmmiCon3.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaAmmiCon3)

            Me.dcCognAmmiCon4 = New Global.System.Data.DataColumn("CognAmmiCon4", GetType(System.String))
            Me.dcCognAmmiCon4.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognAmmiCon4)

            Me.dcNomeAmmiCon4 = New Global.System.Data.DataColumn("NomeAmmiCon4", GetType(System.String))
            Me.dcNomeAmmiCon4.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeAmmiCon4)

            Me.dcFirmaDocPDF04 = New Global.System.Data.DataColumn("FirmaDocPDF04", GetType(System.String))
            Me.dcFirmaDocPDF04.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaDocPDF04)

            Me.dcCodAnaAmmiCon4 = New Global.System.Data.DataColumn("CodAnaAmmiCon4", GetType(System.String))
            Me.dcCodAnaAmmiCon4.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaAmmiCon4)

            Me.dcCognAmmiCon5 = New Global.System.Data.DataColumn("CognAmmiCon5", GetType(System.String))
            Me.dcCognAmmiCon5.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognAmmiCon5)

            Me.dcNomeAmmiCon5 = New Global.System.Data.DataColumn("NomeAmmiCon5", GetType(System.String))
            Me.dcNomeAmmiCon5.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeAmmiCon5)

            Me.dcFirmaDocPDF05 = New Global.System.Data.DataColumn("FirmaDocPDF05", GetType(System.String))
            Me.dcFirmaDocPDF05.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaDocPDF05)

            Me.dcCodAnaAmmiCon5 = New Global.System.Data.DataColumn("CodAnaAmmiCon5", GetType(System.String))
            Me.dcCodAnaAmmiCon5.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaAmmiCon5)

            ' PresDual, Coll, PresComi and PresCons each add surname, name and CodAna, with no
            ' signature flag.
            Me.dcCognPresDual = New Global.System.Data.DataColumn("CognPresDual", GetType(System.String))
            ' PresDual occupies ordinals 111 to 113, Coll 114 to 116, PresComi 117 to 119 and
            ' PresCons 120 to 122, three columns each.
            Me.dcCognPresDual.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognPresDual)

            Me.dcNomePresDual = New Global.System.Data.DataColumn("NomePresDual", GetType(System.String))
            Me.dcNomePresDual.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomePresDual)

            Me.dcCodAnaPresDual = New Global.System.Data.DataColumn("CodAnaPresDual", GetType(System.String))
            Me.dcCodAnaPresDual.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaPresDual)

            Me.dcCognColl = New Global.System.Data.DataColumn("CognColl", GetType(System.String))
            Me.dcCognColl.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognColl)

            Me.dcNomeColl = New Global.System.Data.DataColumn("NomeColl", GetType(System.String))
            Me.dcNomeColl.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeColl)

            Me.dcCodAnaColl = New Global.System.Data.DataColumn("CodAnaColl", GetType(System.String))
            Me.dcCodAnaColl.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaColl)

            Me.dcCognPresComi = New Global.System.Data.DataColumn("CognPresComi", GetType(System.String))
            Me.dcCognPresComi.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognPresComi)

            Me.dcNomePresComi = New Global.System.Data.DataColumn("NomePresComi", GetType(System.String))
            Me.dcNomePresComi.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomePresComi)

            Me.dcCodAnaPresComi = New Global.System.Data.DataColumn("CodAnaPresComi", GetType(System.String))
            Me.dcCodAnaPresComi.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaPresComi)

            Me.dcCognPresCons = New Global.System.Data.DataColumn("CognPresCons", GetType(System.String))
            Me.dcCognPresCons.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognPresCons)

            Me.dcNomePresCons = New Global.System.Data.DataColumn("NomePresCons", GetType(System.String))
            Me.dcNomePresCons.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomePresCons)

            Me.dcCodAnaPresCons = New Global.System.Data.DataColumn("CodAnaPresCons", GetType(System.String))
            Me.dcCodAnaPresCons.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaPresCons)

            ' The auditor's columns are named RevisoCognome and RevisoNome, not Cogn/Nome, while
            ' the code column is CodAnaRev. Lookups by name must use these exact spellings.
            Me.dcRevisoCognome = New Global.System.Data.DataColumn("RevisoCognome", GetType(System.String))
            ' RevisoCognome takes ordinal 123, RevisoNome 124 and CodAnaRev 125. Their widths are
            ' the same 20/20/12 as the other blocks.
            Me.dcRevisoCognome.MaxLength = 20
            MyBase.Columns.Add(Me.dcRevisoCognome)

            Me.dcRevisoNome = New Global.System.Data.DataColumn("RevisoNome", GetType(System.String))
            Me.dcRevisoNome.MaxLength = 20
            MyBase.Columns.Add(Me.dcRevisoNome)

            Me.dcCodAnaRev = New Global.System.Data.DataColumn("CodAnaRev", GetType(System.String))
            Me.dcCodAnaRev.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaRev)

            ' SegreCognome and SegreNome have no matching CodAna column in this table.
            Me.dcSegreCognome = New Global.System.Data.DataColumn("SegreCognome", GetType(System.String))
            ' SegreCognome takes ordinal 126 and SegreNome 127. They are followed directly by
            ' Modalita, with no 12-character column in between.
            Me.dcSegreCognome.MaxLength = 20
            MyBase.Columns.Add(Me.dcSegreCognome)

            Me.dcSegreNome = New Global.System.Data.DataColumn("SegreNome", GetType(System.String))
            Me.dcSegreNome.MaxLength = 20
            MyBase.Columns.Add(Me.dcSegreNome)

            ' Modalita is Int16, so values are limited to -32768 to 32767.
            Me.dcModalita = New Global.System.Data.DataColumn("Modalita", GetType(System.Int16))
            ' Modalita takes ordinal 128. A value outside the Int16 range fails conversion on
            ' assignment and is not stored.
            MyBase.Columns.Add(Me.dcModalita)

            ' CodUfficio (3) and SubCodUfficio (1) are separate columns. Together they span 4
            ' characters.
            Me.dcCodUfficio = New Global.System.Data.DataColumn("CodUfficio", GetType(System.String))
            ' CodUfficio takes ordinal 129 and SubCodUfficio 130. Each checks only its own length,
            ' so a four-character value given to CodUfficio throws; it does not spill over into
            ' SubCodUfficio.
            Me.dcCodUfficio.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodUfficio)

            Me.dcSubCodUfficio = New Global.System.Data.DataColumn("SubCodUfficio", GetType(System.String))
            Me.dcSubCodUfficio.MaxLength = 1
            MyBase.Columns.Add(Me.dcSubCodUfficio)

            Me.dcDesUfficio = New Global.System.Data.DataColumn("DesUfficio", GetType(System.String))
            ' DesUfficio takes ordinal 131, with the same 60-character limit as Denom1.
            Me.dcDesUfficio.MaxLength = 60
            MyBase.Columns.Add(Me.dcDesUfficio)

            Me.dcCodPro2 = New Global.System.Data.DataColumn("CodPro2", GetType(System.String))
            ' CodPro2, DesPro2 and NumRea2 take ordinals 132 to 134. Their widths repeat those of
            ' CodPro1, DesPro1 and NumRea1 at ordinals 36 to 38.
            Me.dcCodPro2.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodPro2)

            Me.dcDesPro2 = New Global.System.Data.DataColumn("DesPro2", GetType(System.String))
            Me.dcDesPro2.MaxLength = 20
            MyBase.Columns.Add(Me.dcDesPro2)

            Me.dcNumRea2 = New Global.System.Data.DataColumn("NumRea2", GetType(System.String))
            Me.dcNumRea2.MaxLength = 7
            MyBase.Columns.Add(Me.dcNumRea2)

            ' Autorizzazione, at 80 characters, is the widest string column in the table.
            Me.dcAutorizzazione = New Global.System.Data.DataColumn("Autorizzazione", GetType(System.String))
            ' Autorizzazione takes ordinal 135. An 81-character value throws; it is not truncated.
            Me.dcAutorizzazione.MaxLength = 80
            MyBase.Columns.Add(Me.dcAutorizzazione)

            ' DataSottAll, DataRegVerb, DataApproBil and DataUltimoPeriodo are all 8-character
            ' strings. No date check happens on assignment.
            Me.dcDataSottAll = New Global.System.Data.DataColumn("DataSottAll", GetType(System.String))
            ' DataSottAll takes ordinal 136, CodComSottAll 137 and ComSottAll 138. They have the
            ' same 8/4/28 widths as the DatNas, CodCom and Com columns further down.
            Me.dcDataSottAll.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataSottAll)

            Me.dcCodComSottAll = New Global.System.Data.DataColumn("CodComSottAll", GetType(System.String))
            Me.dcCodComSottAll.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComSottAll)

            Me.dcComSottAll = New Global.System.Data.DataColumn("ComSottAll", GetType(System.String))
            Me.dcComSottAll.MaxLength = 28
            MyBase.Columns.Add(Me.dcComSottAll)

            Me.dcDataRegVerb = New Global.System.Data.DataColumn("DataRegVerb", GetType(System.String))
            ' DataRegVerb takes ordinal 139. Like the other 8-character date-named columns, it
            ' stores text and sorts in text order.
            Me.dcDataRegVerb.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataRegVerb)

            ' NumRegVerb allows 15 characters.
            Me.dcNumRegVerb = New Global.System.Data.DataColumn("NumRegVerb", GetType(System.String))
            ' NumRegVerb takes ordinal 140. It is the only column in the table 15 characters wide.
            Me.dcNumRegVerb.MaxLength = 15
            MyBase.Columns.Add(Me.dcNumRegVerb)

            Me.dcCodicePratica = New Global.System.Data.DataColumn("CodicePratica", GetType(System.String))
            ' CodicePratica takes ordinal 141 and holds up to 8 characters.
            Me.dcCodicePratica.MaxLength = 8
            MyBase.Columns.Add(Me.dcCodicePratica)

            ' PagineNI is Int64, unlike the Int16 counters elsewhere in the table.
            Me.dcPagineNI = New Global.System.Data.DataColumn("PagineNI", GetType(System.Int64))
            ' PagineNI takes ordinal 142. As an Int64, it holds whole numbers up to
            ' 9,223,372,036,854,775,807.
            MyBase.Columns.Add(Me.dcPagineNI)

            Me.dcCognPresDir = New Global.System.Data.DataColumn("CognPresDir", GetType(System.String))
            ' CognPresDir takes ordinal 143 and NomePresDir 144. There is no CodAnaPresDir column,
            ' although PresDir gets a birth triple and a residence block later.
            Me.dcCognPresDir.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognPresDir)

            Me.dcNomePresDir = New Global.System.Data.DataColumn("NomePresDir", GetType(System.String))
            Me.dcNomePresDir.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomePresDir)

            ' The Prof columns use ProfCognome and ProfNome (20 each), together with ProfCF at 16,
            ' the width of every CodFis column.
            Me.dcProfCognome = New Global.System.Data.DataColumn("ProfCognome", GetType(System.String))
            ' ProfCognome takes ordinal 145, ProfNome 146 and ProfCF 147.
            Me.dcProfCognome.MaxLength = 20
            MyBase.Columns.Add(Me.dcProfCognome)

            Me.dcProfNome = New Global.System.Data.DataColumn("ProfNome", GetType(System.String))
            Me.dcProfNome.MaxLength = 20
            MyBase.Columns.Add(Me.dcProfNome)

            Me.dcProfCF = New Global.System.Data.DataColumn("ProfCF", GetType(System.String))
            Me.dcProfCF.MaxLength = 16
            MyBase.Columns.Add(Me.dcProfCF)

            ' ProfQualifica is Int16, while the Qualifica column further down is a 50-character
            ' string. The two cannot be copied into each other without conversion.
            Me.dcProfQualifica = New Global.System.Data.DataColumn("ProfQualifica", GetType(System.Int16))
            ' ProfQualifica takes ordinal 148. The string Qualifica column sits at ordinal 175.
            MyBase.Columns.Add(Me.dcProfQualifica)

            Me.dcNumeroAlbo = New Global.System.Data.DataColumn("NumeroAlbo", GetType(System.String))
            ' NumeroAlbo takes ordinal 149 and holds up to 10 characters.
            Me.dcNumeroAlbo.MaxLength = 10
            MyBase.Columns.Add(Me.dcNumeroAlbo)

            ' SiglaProvincia (2) and DesProvincia (20) have the same widths as CodPro1/DesPro1 and
            ' CodPro2/DesPro2.
            Me.dcSiglaProvincia = New Global.System.Data.DataColumn("SiglaProvincia", GetType(System.String))
            ' SiglaProvincia takes ordinal 150 and DesProvincia 151.
            Me.dcSiglaProvincia.MaxLength = 2
            MyBase.Columns.Add(Me.dcSiglaProvincia)

            Me.dcDesProvincia = New Global.System.Data.DataColumn("DesProvincia", GetType(System.String))
            Me.dcDesProvincia.MaxLength = 20
            MyBase.Columns.Add(Me.dcDesProvincia)

            ' CognPresDel and NomePresDel follow the 20/20 pattern. The PresDel block has no
            ' CodAna column.
            Me.dcCognPresDel = New Global.System.Data.DataColumn("CognPresDel", GetType(System.String))
            ' CognPresDel takes ordinal 152 and NomePresDel 153. PresDel later gets a residence
            ' block that starts with CodFisPresDel, but it has no birth triple.
            Me.dcCognPresDel.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognPresDel)

            Me.dcNomePresDel = New Global.System.Data.DataColumn("NomePresDel", GetType(System.String))
            Me.dcNomePresDel.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomePresDel)

            ' Each ConformitaDes column (NI, VA, AA, AI, XX) allows 60 characters. The matching
            ' DichConf...NPag columns hold one character each.
            Me.dcConformitaDesNI = New Global.System.Data.DataColumn("ConformitaDesNI", GetType(System.String))
            ' ConformitaDesNI takes ordinal 154, followed by DichConfCod at 155 and DichConfNPag
            ' at 156. ConformitaDesVA, AA, AI and XX follow one after another at 157 to 160, with
            ' no one-character columns between them.
            Me.dcConformitaDesNI.MaxLength = 60
            MyBase.Columns.Add(Me.dcConformitaDesNI)

            Me.dcDichConfCod = New Global.System.Data.DataColumn("DichConfCod", GetType(System.String))
            Me.dcDichConfCod.MaxLength = 1
            MyBase.Columns.Add(Me.dcDichConfCod)

            Me.dcDichConfNPag = New Global.System.Data.DataColumn("DichConfNPag", GetType(System.String))
            ' DichConfNPag is one character wide. The other NPag columns, for VA, XX and AA, sit
            ' far away at ordinals 199 to 201, and none of the NPag columns carries an AI suffix.
            Me.dcDichConfNPag.MaxLength = 1
            MyBase.Columns.Add(Me.dcDichConfNPag)

            Me.dcConformitaDesVA = New Global.System.Data.DataColumn("ConformitaDesVA", GetType(System.String))
            Me.dcConformitaDesVA.MaxLength = 60
            MyBase.Columns.Add(Me.dcConformitaDesVA)

            Me.dcConformitaDesAA = New Global.System.Data.DataColumn("ConformitaDesAA", GetType(System.String))
            Me.dcConformitaDesAA.MaxLength = 60
            MyBase.Columns.Add(Me.dcConformitaDesAA)

            Me.dcConformitaDesAI = New Global.System.Data.DataColumn("ConformitaDesAI", GetType(System.String))
            Me.dcConformitaDesAI.MaxLength = 60
            MyBase.Columns.Add(Me.dcConformitaDesAI)

            Me.dcConformitaDesXX = New Global.System.Data.DataColumn("ConformitaDesXX", GetType(System.String))
            Me.dcConformitaDesXX.MaxLength = 60
            MyBase.Columns.Add(Me.dcConformitaDesXX)

            Me.dcDenGruppoSoc = New Global.System.Data.DataColumn("DenGruppoSoc", GetType(System.String))
            ' DenGruppoSoc takes ordinal 161 and allows 60 characters.
            Me.dcDenGruppoSoc.MaxLength = 60
            MyBase.Columns.Add(Me.dcDenGruppoSoc)

            ' Filler15 through Filler20 are 12-character strings. Filler21 is Int16.
            Me.dcFiller15 = New Global.System.Data.DataColumn("Filler15", GetType(System.String))
            ' Filler15 takes ordinal 162, and Filler20 lands at 167. Filler21 follows at 168 as an
            ' Int16.
            Me.dcFiller15.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller15)

            Me.dcFiller16 = New Global.System.Data.DataColumn("Filler16", GetType(System.String))
            Me.dcFiller16.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller16)

            Me.dcFiller17 = New Global.System.Data.DataColumn("Filler17", GetType(System.String))
            Me.dcFiller17.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller17)

            Me.dcFiller18 = New Global.System.Data.DataColumn("Filler18", GetType(System.String))
            Me.dcFiller18.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller18)

            Me.dcFiller19 = New Global.System.Data.DataColumn("Filler19", GetType(System.String))
            Me.dcFiller19.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller19)

            Me.dcFiller20 = New Global.System.Data.DataColumn("Filler20", GetType(System.String))
            Me.dcFiller20.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller20)

            Me.dcFiller21 = New Global.System.Data.DataColumn("Filler21", GetType(System.Int16))
            MyBase.Columns.Add(Me.dcFiller21)

            ' The Escludi columns hold one character each. Their suffixes are NI, VA, VP, AA and
            ' AI.
            Me.dcEscludi_NI = New Global.System.Data.DataColumn("Escludi_NI", GetType(System.String))
            ' Escludi_NI to Escludi_AI take ordinals 169 to 173. The suffixes differ from the
            ' ConformitaDes set: Escludi has VP but no XX, and ConformitaDes has XX but no VP.
            Me.dcEscludi_NI.MaxLength = 1
            MyBase.Columns.Add(Me.dcEscludi_NI)

            Me.dcEscludi_VA = New Global.System.Data.DataColumn("Escludi_VA", GetType(System.String))
            Me.dcEscludi_VA.MaxLength = 1
            MyBase.Columns.Add(Me.dcEscludi_VA)

            Me.dcEscludi_VP = New Global.System.Data.DataColumn("Escludi_VP", GetType(System.String))
            Me.dcEscludi_VP.MaxLength = 1
            MyBase.Columns.Add(Me.dcEscludi_VP)

            Me.dcEscludi_AA = New Global.System.Data.DataColumn("Escludi_AA", GetType(System.String))
            Me.dcEscludi_AA.MaxLength = 1
            MyBase.Columns.Add(Me.dcEscludi_AA)

            Me.dcEscludi_AI = New Global.System.Data.DataColumn("Escludi_AI", GetType(System.String))
            Me.dcEscludi_AI.MaxLength = 1
            MyBase.Columns.Add(Me.dcEscludi_AI)

            Me.dcDataApproBil = New Global.System.Data.DataColumn("DataApproBil", GetType(System.String))
            ' DataApproBil takes ordinal 174 and stores up to 8 characters of text.
            Me.dcDataApproBil.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataApproBil)

            ' Qualifica is a 50-character string, separate from the Int16 ProfQualifica.
            Me.dcQualifica = New Global.System.Data.DataColumn("Qualifica", GetType(System.String))
            ' Qualifica takes ordinal 175. Apart from the e-mail columns, it is the only
            ' 50-character column.
            Me.dcQualifica.MaxLength = 50
            MyBase.Columns.Add(Me.dcQualifica)

            Me.dcFiller22 = New Global.System.Data.DataColumn("Filler22", GetType(System.String))
            ' Filler22 takes ordinal 176 and is the last Filler column added.
            Me.dcFiller22.MaxLength = 12
            MyBase.Columns.Add(Me.dcFiller22)

            ' CodiceValuta is 3 characters.
            Me.dcCodiceValuta = New Global.System.Data.DataColumn("CodiceValuta", GetType(System.String))
            ' CodiceValuta takes ordinal 177. A value of three characters or fewer fits.
            Me.dcCodiceValuta.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodiceValuta)

            ' ColleLiqui1 to ColleLiqui5 repeat the 20/20/12 pattern. Their signature flags are
            ' not placed next to them.
            Me.dcCognColleLiqui1 = New Global.System.Data.DataColumn("CognColleLiqui1", GetType(System.String))
            ' The ColleLiqui1 block starts at ordinal 178. There are three columns per block, so
            ' block n begins at 178 + 3 × (n − 1). ColleLiqui5 begins at 190, and
            ' CodAnaColleLiqui5 is at 192.
            Me.dcCognColleLiqui1.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognColleLiqui1)

            Me.dcNomeColleLiqui1 = New Global.System.Data.DataColumn("NomeColleLiqui1", GetType(System.String))
            Me.dcNomeColleLiqui1.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeColleLiqui1)

            Me.dcCodAnaColleLiqui1 = New Global.System.Data.DataColumn("CodAnaColleLiqui1", GetType(System.String))
            Me.dcCodAnaColleLiqui1.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaColleLiqui1)

            Me.dcCognColleLiqui2 = New Global.System.Data.DataColumn("CognColleLiqui2", GetType(System.String))
            Me.dcCognColleLiqui2.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognColleLiqui2)

            Me.dcNomeColleLiqui2 = New Global.System.Data.DataColumn("NomeColleLiqui2", GetType(System.String))
            Me.dcNomeColleLiqui2.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeColleLiqui2)

            Me.dcCodAnaColleLiqui2 = New Global.System.Data.DataColumn("CodAnaColleLiqui2", GetType(System.String))
            Me.dcCodAnaColleLiqui2.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaColleLiqui2)

            Me.dcCognColleLiqui3 = New Global.System.Data.DataColumn("CognColleLiqui3", GetType(System.String))
            Me.dcCognColleLiqui3.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognColleLiqui3)

            Me.dcNomeColleLiqui3 = New Global.System.Data.DataColumn("NomeColleLiqui3", GetType(System.String))
            Me.dcNomeColleLiqui3.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeColleLiqui3)

            Me.dcCodAnaColleLiqui3 = New Global.System.Data.DataColumn("CodAnaColleLiqui3", GetType(System.String))
            Me.dcCodAnaColleLiqui3.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaColleLiqui3)

            Me.dcCognColleLiqui4 = New Global.System.Data.DataColumn("CognColleLiqui4", GetType(System.String))
            Me.dcCognColleLiqui4.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognColleLiqui4)

            Me.dcNomeColleLiqui4 = New Global.System.Data.DataColumn("NomeColleLiqui4", GetType(System.String))
            Me.dcNomeColleLiqui4.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeColleLiqui4)

            Me.dcCodAnaColleLiqui4 = New Global.System.Data.DataColumn("CodAnaColleLiqui4", GetType(System.String))
            Me.dcCodAnaColleLiqui4.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaColleLiqui4)

            Me.dcCognColleLiqui5 = New Global.System.Data.DataColumn("CognColleLiqui5", GetType(System.String))
            Me.dcCognColleLiqui5.MaxLength = 20
            MyBase.Columns.Add(Me.dcCognColleLiqui5)

            Me.dcNomeColleLiqui5 = New Global.System.Data.DataColumn("NomeColleLiqui5", GetType(System.String))
            Me.dcNomeColleLiqui5.MaxLength = 20
            MyBase.Columns.Add(Me.dcNomeColleLiqui5)

            Me.dcCodAnaColleLiqui5 = New Global.System.Data.DataColumn("CodAnaColleLiqui5", GetType(System.String))
            Me.dcCodAnaColleLiqui5.MaxLength = 12
            MyBase.Columns.Add(Me.dcCodAnaColleLiqui5)

            ' AziendaDiProva is a one-character string.
            Me.dcAziendaDiProva = New Global.System.Data.DataColumn("AziendaDiProva", GetType(System.String))
            ' AziendaDiProva takes ordinal 193 and holds one character or DBNull.
            Me.dcAziendaDiProva.MaxLength = 1
            MyBase.Columns.Add(Me.dcAziendaDiProva)

            ' The signature flags FirmaPDFLiqui01 to FirmaPDFLiqui05 are grouped here, after
            ' AziendaDiProva, instead of inside each ColleLiqui block. The number suffix is what
            ' pairs each flag with bridator block.
            Me.dcFirmaPDFLiqui01 = New Global.System.Data.DataColumn("FirmaPDFLiqui01", GetType(System.String))
            ' FirmaPDFLiqui0n sits at ordinal 193 + n. FirmaPDFLiqui03 is at 196, ten places after
            ' CodAnaColleLiqui3 at 186. Adding a column anywhere between them widens that gap.
            Me.dcFirmaPDFLiqui01.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaPDFLiqui01)

            Me.dcFirmaPDFLiqui02 = New Global.System.Data.DataColumn("FirmaPDFLiqui02", GetType(System.String))
            Me.dcFirmaPDFLiqui02.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaPDFLiqui02)

            Me.dcFirmaPDFLiqui03 = New Global.System.Data.DataColumn("FirmaPDFLiqui03", GetType(System.String))
            Me.dcFirmaPDFLiqui03.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaPDFLiqui03)

            Me.dcFirmaPDFLiqui04 = New Global.System.Data.DataColumn("FirmaPDFLiqui04", GetType(System.String))
            Me.dcFirmaPDFLiqui04.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaPDFLiqui04)

            Me.dcFirmaPDFLiqui05 = New Global.System.Data.DataColumn("FirmaPDFLiqui05", GetType(System.String))
            Me.dcFirmaPDFLiqui05.MaxLength = 1
            MyBase.Columns.Add(Me.dcFirmaPDFLiqui05)

            ' DichConfVANPag, DichConfXXNPag and DichConfAANPag are one character each, like
            ' DichConfNPag.
            Me.dcDichConfVANPag = New Global.System.Data.DataColumn("DichConfVANPag", GetType(System.String))
            ' DichConfVANPag takes ordinal 199, DichConfXXNPag 200 and DichConfAANPag 201. They
            ' sit in this order, not in the order of their ConformitaDes counterparts.
            Me.dcDichConfVANPag.MaxLength = 1
            MyBase.Columns.Add(Me.dcDichConfVANPag)

            Me.dcDichConfXXNPag = New Global.System.Data.DataColumn("DichConfXXNPag", GetType(System.String))
            Me.dcDichConfXXNPag.MaxLength = 1
            MyBase.Columns.Add(Me.dcDichConfXXNPag)

            Me.dcDichConfAANPag = New Global.System.Data.DataColumn("DichConfAANPag", GetType(System.String))
            Me.dcDichConfAANPag.MaxLength = 1
            MyBase.Columns.Add(Me.dcDichConfAANPag)

            ' Var_Data (8), Var_Ora (6) and Var_SiglaOp (10). The date/time widths match the
            ' DatVarOmn/OraVarOmn and DatVarAmm/OraVarAmm pairs.
            Me.dcVar_Data = New Global.System.Data.DataColumn("Var_Data", GetType(System.String))
            ' Var_Data takes ordinal 202, Var_Ora 203 and Var_SiglaOp 204.
            Me.dcVar_Data.MaxLength = 8
            MyBase.Columns.Add(Me.dcVar_Data)

            Me.dcVar_Ora = New Global.System.Data.DataColumn("Var_Ora", GetType(System.String))
            Me.dcVar_Ora.MaxLength = 6
            MyBase.Columns.Add(Me.dcVar_Ora)

            Me.dcVar_SiglaOp = New Global.System.Data.DataColumn("Var_SiglaOp", GetType(System.String))
            Me.dcVar_SiglaOp.MaxLength = 10
            MyBase.Columns.Add(Me.dcVar_SiglaOp)

            ' ID_Posizione is Int64. It is neither flagged "PK" nor part of the constraint, so
            ' duplicates and DBNull are accepted.
            Me.dcID_Posizione = New Global.System.Data.DataColumn("ID_Posizione", GetType(System.Int64))
            ' ID_Posizione takes ordinal 205. As an Int64, it holds whole numbers up to
            ' 9,223,372,036,854,775,807.
            MyBase.Columns.Add(Me.dcID_Posizione)

            ' ProfCodAnaInt is 12 characters, the width of every CodAna column.
            Me.dcProfCodAnaInt = New Global.System.Data.DataColumn("ProfCodAnaInt", GetType(System.String))
            ' ProfCodAnaInt takes ordinal 206, the last column before the birth triples.
            Me.dcProfCodAnaInt.MaxLength = 12
            MyBase.Columns.Add(Me.dcProfCodAnaInt)

            ' From here, each person gets a birth triple: DatNas (8), CodCom (4) and Com (28). The
            ' triples run in the same role order as the name blocks above.
            Me.dcDatNasAmm = New Global.System.Data.DataColumn("DatNasAmm", GetType(System.String))
            ' The birth triples start at ordinal 207. Amm takes 207 to 209 and Liq 210 to 212. The
            ' ColleLiqui triples follow, three columns each, with ColleLiqui n starting at 213 + 3
            ' × (n − 1), so ColleLiqui5 occupies 225 to 227.
            Me.dcDatNasAmm.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasAmm)

            Me.dcCodComAmm = New Global.System.Data.DataColumn("CodComAmm", GetType(System.String))
            Me.dcCodComAmm.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComAmm)

            Me.dcComAmm = New Global.System.Data.DataColumn("ComAmm", GetType(System.String))
            Me.dcComAmm.MaxLength = 28
            MyBase.Columns.Add(Me.dcComAmm)

            Me.dcDatNasLiq = New Global.System.Data.DataColumn("DatNasLiq", GetType(System.String))
            Me.dcDatNasLiq.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasLiq)

            Me.dcCodComLiq = New Global.System.Data.DataColumn("CodComLiq", GetType(System.String))
            Me.dcCodComLiq.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComLiq)

            Me.dcComLiq = New Global.System.Data.DataColumn("ComLiq", GetType(System.String))
            Me.dcComLiq.MaxLength = 28
            MyBase.Columns.Add(Me.dcComLiq)

            Me.dcDatNasColleLiqui1 = New Global.System.Data.DataColumn("DatNasColleLiqui1", GetType(System.String))
            Me.dcDatNasColleLiqui1.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasColleLiqui1)

            Me.dcCodComColleLiqui1 = New Global.System.Data.DataColumn("CodComColleLiqui1", GetType(System.String))
            Me.dcCodComColleLiqui1.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComColleLiqui1)

            Me.dcComColleLiqui1 = New Global.System.Data.DataColumn("ComColleLiqui1", GetType(System.String))
            Me.dcComColleLiqui1.MaxLength = 28
            MyBase.Columns.Add(Me.dcComColleLiqui1)

            Me.dcDatNasColleLiqui2 = New Global.System.Data.DataColumn("DatNasColleLiqui2", GetType(System.String))
            Me.dcDatNasColleLiqui2.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasColleLiqui2)

            Me.dcCodComColleLiqui2 = New Global.System.Data.DataColumn("CodComColleLiqui2", GetType(System.String))
            Me.dcCodComColleLiqui2.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComColleLiqui2)

            Me.dcComColleLiqui2 = New Global.System.Data.DataColumn("ComColleLiqui2", GetType(System.String))
            Me.dcComColleLiqui2.MaxLength = 28
            MyBase.Columns.Add(Me.dcComColleLiqui2)

            Me.dcDatNasColleLiqui3 = New Global.System.Data.DataColumn("DatNasColleLiqui3", GetType(System.String))
            Me.dcDatNasColleLiqui3.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasColleLiqui3)

            Me.dcCodComColleLiqui3 = New Global.System.Data.DataColumn("CodComColleLiqui3", GetType(System.String))
            Me.dcCodComColleLiqui3.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComColleLiqui3)

            Me.dcComColleLiqui3 = New Global.System.Data.DataColumn("ComColleLiqui3", GetType(System.String))
            Me.dcComColleLiqui3.MaxLength = 28
            MyBase.Columns.Add(Me.dcComColleLiqui3)

            Me.dcDatNasColleLiqui4 = New Global.System.Data.DataColumn("DatNasColleLiqui4", GetType(System.String))
            Me.dcDatNasColleLiqui4.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasColleLiqui4)

            Me.dcCodComColleLiqui4 = New Global.System.Data.DataColumn("CodComColleLiqui4", GetType(System.String))
            Me.dcCodComColleLiqui4.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComColleLiqui4)

            Me.dcComColleLiqui4 = New Global.System.Data.DataColumn("ComColleLiqui4", GetType(System.String))
            Me.dcComColleLiqui4.MaxLength = 28
            MyBase.Columns.Add(Me.dcComColleLiqui4)

            Me.dcDatNasColleLiqui5 = New Global.System.Data.DataColumn("DatNasColleLiqui5", GetType(System.String))
            Me.dcDatNasColleLiqui5.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasColleLiqui5)

            Me.dcCodComColleLiqui5 = New Global.System.Data.DataColumn("CodComColleLiqui5", GetType(System.String))
            Me.dcCodComColleLiqui5.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComColleLiqui5)

            Me.dcComColleLiqui5 = New Global.System.Data.DataColumn("ComColleLiqui5", GetType(System.String))
            Me.dcComColleLiqui5.MaxLength = 28
            MyBase.Columns.Add(Me.dcComColleLiqui5)

            ' The president's birth-date column is spelled DatNasPre, while bridator neighbours use the
            ' Pres suffix. String lookups must use each name exactly as written.
            Me.dcDatNasPre = New Global.System.Data.DataColumn("DatNasPre", GetType(System.String))
            ' DatNasPre takes ordinal 228, CodComPres 229 and ComPres 230.
            Me.dcDatNasPre.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasPre)

            Me.dcCodComPres = New Global.System.Data.DataColumn("CodComPres", GetType(System.String))
            Me.dcCodComPres.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComPres)

            Me.dcComPres = New Global.System.Data.DataColumn("ComPres", GetType(System.String))
            Me.dcComPres.MaxLength = 28
            MyBase.Columns.Add(Me.dcComPres)

            ' The birth columns for this role use the AmmDel spelling (DatNasAmmDel, CodComAmmDel,
            ' ComAmmDel), while the name block uses AmmiDel. Both spellings are distinct column
            ' names.
            Me.dcDatNasAmmDel = New Global.System.Data.DataColumn("DatNasAmmDel", GetType(System.String))
            ' The AmmDel triple occupies ordinals 231 to 233.
            Me.dcDatNasAmmDel.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasAmmDel)

            Me.dcCodComAmmDel = New Global.System.Data.DataColumn("CodComAmmDel", GetType(System.String))
            Me.dcCodComAmmDel.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComAmmDel)

            Me.dcComAmmDel = New Global.System.Data.DataColumn("ComAmmDel", GetType(System.String))
            Me.dcComAmmDel.MaxLength = 28
            MyBase.Columns.Add(Me.dcComAmmDel)

            Me.dcDatNasAmmiDis = New Global.System.Data.DataColumn("DatNasAmmiDis", GetType(System.String))
            ' The AmmiDis triple occupies ordinals 234 to 236.
            Me.dcDatNasAmmiDis.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasAmmiDis)

            Me.dcCodComAmmiDis = New Global.System.Data.DataColumn("CodComAmmiDis", GetType(System.String))
            Me.dcCodComAmmiDis.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComAmmiDis)

            Me.dcComAmmiDis = New Global.System.Data.DataColumn("ComAmmiDis", GetType(System.String))
            Me.dcComAmmiDis.MaxLength = 28
            MyBase.Columns.Add(Me.dcComAmmiDis)

            Me.dcDatNasAmmiCon1 = New Global.System.Data.DataColumn("DatNasAmmiCon1", GetType(System.String))
            ' The AmmiCon1 triple starts at ordinal 237. AmmiCon n starts at 237 + 3 × (n − 1), so
            ' AmmiCon5 occupies 249 to 251.
            Me.dcDatNasAmmiCon1.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasAmmiCon1)

            Me.dcCodComAmmiCon1 = New Global.System.Data.DataColumn("CodComAmmiCon1", GetType(System.String))
            Me.dcCodComAmmiCon1.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComAmmiCon1)

            Me.dcComAmmiCon1 = New Global.System.Data.DataColumn("ComAmmiCon1", GetType(System.String))
            Me.dcComAmmiCon1.MaxLength = 28
            MyBase.Columns.Add(Me.dcComAmmiCon1)

            Me.dcDatNasAmmiCon2 = New Global.System.Data.DataColumn("DatNasAmmiCon2", GetType(System.String))
            Me.dcDatNasAmmiCon2.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasAmmiCon2)

            Me.dcCodComAmmiCon2 = New Global.System.Data.DataColumn("CodComAmmiCon2", GetType(System.String))
            Me.dcCodComAmmiCon2.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComAmmiCon2)

            Me.dcComAmmiCon2 = New Global.System.Data.DataColumn("ComAmmiCon2", GetType(System.String))
            Me.dcComAmmiCon2.MaxLength = 28
            MyBase.Columns.Add(Me.dcComAmmiCon2)

            Me.dcDatNasAmmiCon3 = New Global.System.Data.DataColumn("DatNasAmmiCon3", GetType(System.String))
            Me.dcDatNasAmmiCon3.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasAmmiCon3)

            Me.dcCodComAmmiCon3 = New Global.System.Data.DataColumn("CodComAmmiCon3", GetType(System.String))
            Me.dcCodComAmmiCon3.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComAmmiCon3)

            Me.dcComAmmiCon3 = New Global.System.Data.DataColumn("ComAmmiCon3", GetType(System.String))
            Me.dcComAmmiCon3.MaxLength = 28
            MyBase.Columns.Add(Me.dcComAmmiCon3)

            Me.dcDatNasAmmiCon4 = New Global.System.Data.DataColumn("DatNasAmmiCon4", GetType(System.String))
            Me.dcDatNasAmmiCon4.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasAmmiCon4)

            Me.dcCodComAmmiCon4 = New Global.System.Data.DataColumn("CodComAmmiCon4", GetType(System.String))
            Me.dcCodComAmmiCon4.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComAmmiCon4)

            Me.dcComAmmiCon4 = New Global.System.Data.DataColumn("ComAmmiCon4", GetType(System.String))
            Me.dcComAmmiCon4.MaxLength = 28
            MyBase.Columns.Add(Me.dcComAmmiCon4)

            Me.dcDatNasAmmiCon5 = New Global.System.Data.DataColumn("DatNasAmmiCon5", GetType(System.String))
            Me.dcDatNasAmmiCon5.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasAmmiCon5)

            Me.dcCodComAmmiCon5 = New Global.System.Data.DataColumn("CodComAmmiCon5", GetType(System.String))
            Me.dcCodComAmmiCon5.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComAmmiCon5)

            Me.dcComAmmiCon5 = New Global.System.Data.DataColumn("ComAmmiCon5", GetType(System.String))
            Me.dcComAmmiCon5.MaxLength = 28
            MyBase.Columns.Add(Me.dcComAmmiCon5)

            ' The PresDir and PresDual birth triples come after the AmmiCon ones and follow the
            ' same 8/4/28 widths.
            Me.dcDatNasPresDir = New Global.System.Data.DataColumn("DatNasPresDir", GetType(System.String))
            ' The PresDir triple takes ordinals 252 to 254 and PresDual 255 to 257. PresDual gets
            ' a birth triple but no residence block. PresDel is the reverse: a residence block but
            ' no birth triple.
            Me.dcDatNasPresDir.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasPresDir)

            Me.dcCodComPresDir = New Global.System.Data.DataColumn("CodComPresDir", GetType(System.String))
            Me.dcCodComPresDir.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComPresDir)

            Me.dcComPresDir = New Global.System.Data.DataColumn("ComPresDir", GetType(System.String))
            Me.dcComPresDir.MaxLength = 28
            MyBase.Columns.Add(Me.dcComPresDir)

            Me.dcDatNasPresDual = New Global.System.Data.DataColumn("DatNasPresDual", GetType(System.String))
            Me.dcDatNasPresDual.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatNasPresDual)

            Me.dcCodComPresDual = New Global.System.Data.DataColumn("CodComPresDual", GetType(System.String))
            Me.dcCodComPresDual.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComPresDual)

            Me.dcComPresDual = New Global.System.Data.DataColumn("ComPresDual", GetType(System.String))
            Me.dcComPresDual.MaxLength = 28
            MyBase.Columns.Add(Me.dcComPresDual)

            ' ProfIndFis allows 30 characters, unlike the 40 of IndLeg. ProfProFis (2) and
            ' ProfCapFis (5) match ProLeg and CapLeg.
            Me.dcProfCodComFis = New Global.System.Data.DataColumn("ProfCodComFis", GetType(System.String))
            ' ProfCodComFis takes ordinal 258, ProfComFis 259, ProfProFis 260, ProfIndFis 261 and
            ' ProfCapFis 262.
            Me.dcProfCodComFis.MaxLength = 4
            MyBase.Columns.Add(Me.dcProfCodComFis)

            Me.dcProfComFis = New Global.System.Data.DataColumn("ProfComFis", GetType(System.String))
            Me.dcProfComFis.MaxLength = 28
            MyBase.Columns.Add(Me.dcProfComFis)

            Me.dcProfProFis = New Global.System.Data.DataColumn("ProfProFis", GetType(System.String))
            Me.dcProfProFis.MaxLength = 2
            MyBase.Columns.Add(Me.dcProfProFis)

            Me.dcProfIndFis = New Global.System.Data.DataColumn("ProfIndFis", GetType(System.String))
            Me.dcProfIndFis.MaxLength = 30
            MyBase.Columns.Add(Me.dcProfIndFis)

            Me.dcProfCapFis = New Global.System.Data.DataColumn("ProfCapFis", GetType(System.String))
            Me.dcProfCapFis.MaxLength = 5
            MyBase.Columns.Add(Me.dcProfCapFis)

            ' ProfPreTel (4) plus ProfNumTel (8) gives 12, the width of ProfTelefono, matching
            ' PreTel, NumTel and Telefono.
            Me.dcProfPreTel = New Global.System.Data.DataColumn("ProfPreTel", GetType(System.String))
            ' ProfPreTel takes ordinal 263, ProfNumTel 264 and ProfEMail 265.
            Me.dcProfPreTel.MaxLength = 4
            MyBase.Columns.Add(Me.dcProfPreTel)

            Me.dcProfNumTel = New Global.System.Data.DataColumn("ProfNumTel", GetType(System.String))
            Me.dcProfNumTel.MaxLength = 8
            MyBase.Columns.Add(Me.dcProfNumTel)

            Me.dcProfEMail = New Global.System.Data.DataColumn("ProfEMail", GetType(System.String))
            Me.dcProfEMail.MaxLength = 50
            MyBase.Columns.Add(Me.dcProfEMail)

            ' Sys_Identity is Int32 and rejects DBNull. It is not part of the unique constraint,
            ' so uniqueness here relies only on the auto-numbering.
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(System.Int32))
            ' AllowDBNull is False, yet rows need not fill Sys_Identity, because every new row
            ' gets a generated number. Assigning DBNull.Value to it in a row still throws
            ' NoNullAllowedException.
            Me.dcSys_Identity.AllowDBNull = False
            ' With seed 1 and step 1, new rows get 1, 2, 3 and so on. If rows 1 to 3 are added and
            ' row 2 is deleted, the next row still gets 4, because numbers are not reused. The
            ' largest value an Int32 holds is 2147483647.
            Me.dcSys_Identity.AutoIncrement = True
            ' The seed is the value given to the first row created once the column is in the
            ' table. Each later row adds the step to the last number issued.
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity lands at ordinal 266, in the middle of the table rather than at either
            ' end. Code that locates it by position depends on all 266 columns before it staying
            ' as they are.
            MyBase.Columns.Add(Me.dcSys_Identity)

            ' Telefono and ProfTelefono are 12 characters, the sum of the 4-character prefix and
            ' 8-character number columns.
            Me.dcTelefono = New Global.System.Data.DataColumn("Telefono", GetType(System.String))
            ' Telefono takes ordinal 267 and ProfTelefono 268. They sit between Sys_Identity and
            ' the residence blocks, not next to PreTel or ProfPreTel.
            Me.dcTelefono.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefono)

            Me.dcProfTelefono = New Global.System.Data.DataColumn("ProfTelefono", GetType(System.String))
            Me.dcProfTelefono.MaxLength = 12
            MyBase.Columns.Add(Me.dcProfTelefono)

            ' Each residence block has the same widths: CodFis 16, CodComRes 4, ComRes 28, PrRes
            ' 2, CapRes 5, IndRes 30, Telefono 12 and EMail 50. That is 147 characters per person.
            Me.dcCodFisAmm = New Global.System.Data.DataColumn("CodFisAmm", GetType(System.String))
            ' The residence blocks start at ordinal 269 and are eight columns each. Amm occupies
            ' 269 to 276 and Liq 277 to 284.
            Me.dcCodFisAmm.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisAmm)

            Me.dcCodComResAmm = New Global.System.Data.DataColumn("CodComResAmm", GetType(System.String))
            Me.dcCodComResAmm.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResAmm)

            Me.dcComResAmm = New Global.System.Data.DataColumn("ComResAmm", GetType(System.String))
            Me.dcComResAmm.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResAmm)

            Me.dcPrResAmm = New Global.System.Data.DataColumn("PrResAmm", GetType(System.String))
            Me.dcPrResAmm.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResAmm)

            Me.dcCapResAmm = New Global.System.Data.DataColumn("CapResAmm", GetType(System.String))
            Me.dcCapResAmm.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResAmm)

            Me.dcIndResAmm = New Global.System.Data.DataColumn("IndResAmm", GetType(System.String))
            Me.dcIndResAmm.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResAmm)

            Me.dcTelefonoAmm = New Global.System.Data.DataColumn("TelefonoAmm", GetType(System.String))
            Me.dcTelefonoAmm.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoAmm)

            Me.dcEMailAmm = New Global.System.Data.DataColumn("EMailAmm", GetType(System.String))
            Me.dcEMailAmm.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailAmm)

            ' The Liq residence block uses the same eight widths as Amm. The ColleLiqui, Pres,
            ' AmmiDel, AmmiDis, AmmiCon, PresDir and PresDel blocks after it repeat the same
            ' layout.
            Me.dcCodFisLiq = New Global.System.Data.DataColumn("CodFisLiq", GetType(System.String))
            Me.dcCodFisLiq.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisLiq)

            Me.dcCodComResLiq = New Global.System.Data.DataColumn("CodComResLiq", GetType(System.String))
            Me.dcCodComResLiq.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResLiq)

            Me.dcComResLiq = New Global.System.Data.DataColumn("ComResLiq", GetType(System.String))
            Me.dcComResLiq.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResLiq)

            Me.dcPrResLiq = New Global.System.Data.DataColumn("PrResLiq", GetType(System.String))
            Me.dcPrResLiq.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResLiq)

            Me.dcCapResLiq = New Global.System.Data.DataColumn("CapResLiq", GetType(System.String))
            Me.dcCapResLiq.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResLiq)

            Me.dcIndResLiq = New Global.System.Data.DataColumn("IndResLiq", GetType(System.String))
            Me.dcIndResLiq.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResLiq)

            Me.dcTelefonoLiq = New Global.System.Data.DataColumn("TelefonoLiq", GetType(System.String))
            Me.dcTelefonoLiq.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoLiq)

            Me.dcEMailLiq = New Global.System.Data.DataColumn("EMailLiq", GetType(System.String))
            Me.dcEMailLiq.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailLiq)

            Me.dcCodFisColleLiqui1 = New Global.System.Data.DataColumn("CodFisColleLiqui1", GetType(System.String))
            ' The ColleLiqui1 residence block starts at ordinal 285. ColleLiqui n begins at 285 +
            ' 8 × (n − 1), so ColleLiqui5 occupies 317 to 324.
            Me.dcCodFisColleLiqui1.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisColleLiqui1)

            Me.dcCodComResColleLiqui1 = New Global.System.Data.DataColumn("CodComResColleLiqui1", GetType(System.String))
            Me.dcCodComResColleLiqui1.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResColleLiqui1)

            Me.dcComResColleLiqui1 = New Global.System.Data.DataColumn("ComResColleLiqui1", GetType(System.String))
            Me.dcComResColleLiqui1.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResColleLiqui1)

            Me.dcPrResColleLiqui1 = New Global.System.Data.DataColumn("PrResColleLiqui1", GetType(System.String))
            Me.dcPrResColleLiqui1.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResColleLiqui1)

            Me.dcCapResColleLiqui1 = New Global.System.Data.DataColumn("CapResColleLiqui1", GetType(System.String))
            Me.dcCapResColleLiqui1.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResColleLiqui1)

            Me.dcIndResColleLiqui1 = New Global.System.Data.DataColumn("IndResColleLiqui1", GetType(System.String))
            Me.dcIndResColleLiqui1.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResColleLiqui1)

            Me.dcTelefonoColleLiqui1 = New Global.System.Data.DataColumn("TelefonoColleLiqui1", GetType(System.String))
            Me.dcTelefonoColleLiqui1.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoColleLiqui1)

            Me.dcEMailColleLiqui1 = New Global.System.Data.DataColumn("EMailColleLiqui1", GetType(System.String))
            Me.dcEMailColleLiqui1.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailColleLiqui1)

            Me.dcCodFisColleLiqui2 = New Global.System.Data.DataColumn("CodFisColleLiqui2", GetType(System.String))
            Me.dcCodFisColleLiqui2.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisColleLiqui2)

            Me.dcCodComResColleLiqui2 = New Global.System.Data.DataColumn("CodComResColleLiqui2", GetType(System.String))
            Me.dcCodComResColleLiqui2.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResColleLiqui2)

            Me.dcComResColleLiqui2 = New Global.System.Data.DataColumn("ComResColleLiqui2", GetType(System.String))
            Me.dcComResColleLiqui2.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResColleLiqui2)

            Me.dcPrResColleLiqui2 = New Global.System.Data.DataColumn("PrResColleLiqui2", GetType(System.String))
            Me.dcPrResColleLiqui2.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResColleLiqui2)

            Me.dcCapResColleLiqui2 = New Global.System.Data.DataColumn("CapResColleLiqui2", GetType(System.String))
            Me.dcCapResColleLiqui2.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResColleLiqui2)

            Me.dcIndResColleLiqui2 = New Global.System.Data.DataColumn("IndResColleLiqui2", GetType(System.String))
            Me.dcIndResColleLiqui2.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResColleLiqui2)

            Me.dcTelefonoColleLiqui2 = New Global.System.Data.DataColumn("TelefonoColleLiqui2", GetType(System.String))
            Me.dcTelefonoColleLiqui2.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoColleLiqui2)

            Me.dcEMailColleLiqui2 = New Global.System.Data.DataColumn("EMailColleLiqui2", GetType(System.String))
            Me.dcEMailColleLiqui2.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailColleLiqui2)

            Me.dcCodFisColleLiqui3 = New Global.System.Data.DataColumn("CodFisColleLiqui3", GetType(System.String))
            Me.dcCodFisColleLiqui3.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisColleLiqui3)

            Me.dcCodComResColleLiqui3 = New Global.System.Data.DataColumn("CodComResColleLiqui3", GetType(System.String))
            Me.dcCodComResColleLiqui3.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResColleLiqui3)

            Me.dcComResColleLiqui3 = New Global.System.Data.DataColumn("ComResColleLiqui3", GetType(System.String))
            Me.dcComResColleLiqui3.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResColleLiqui3)

            Me.dcPrResColleLiqui3 = New Global.System.Data.DataColumn("PrResColleLiqui3", GetType(System.String))
            Me.dcPrResColleLiqui3.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResColleLiqui3)

            Me.dcCapResColleLiqui3 = New Global.System.Data.DataColumn("CapResColleLiqui3", GetType(System.String))
            Me.dcCapResColleLiqui3.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResColleLiqui3)

            Me.dcIndResColleLiqui3 = New Global.System.Data.DataColumn("IndResColleLiqui3", GetType(System.String))
            Me.dcIndResColleLiqui3.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResColleLiqui3)

            Me.dcTelefonoColleLiqui3 = New Global.System.Data.DataColumn("TelefonoColleLiqui3", GetType(System.String))
            Me.dcTelefonoColleLiqui3.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoColleLiqui3)

            Me.dcEMailColleLiqui3 = New Global.System.Data.DataColumn("EMailColleLiqui3", GetType(System.String))
            Me.dcEMailColleLiqui3.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailColleLiqui3)

            Me.dcCodFisColleLiqui4 = New Global.System.Data.DataColumn("CodFisColleLiqui4", GetType(System.String))
            Me.dcCodFisColleLiqui4.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisColleLiqui4)

            Me.dcCodComResColleLiqui4 = New Global.System.Data.DataColumn("CodComResColleLiqui4", GetType(System.String))
            Me.dcCodComResColleLiqui4.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResColleLiqui4)

            Me.dcComResColleLiqui4 = New Global.System.Data.DataColumn("ComResColleLiqui4", GetType(System.String))
            Me.dcComResColleLiqui4.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResColleLiqui4)

            Me.dcPrResColleLiqui4 = New Global.System.Data.DataColumn("PrResColleLiqui4", GetType(System.String))
            Me.dcPrResColleLiqui4.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResColleLiqui4)

            Me.dcCapResColleLiqui4 = New Global.System.Data.DataColumn("CapResColleLiqui4", GetType(System.String))
            Me.dcCapResColleLiqui4.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResColleLiqui4)

            Me.dcIndResColleLiqui4 = New Global.System.Data.DataColumn("IndResColleLiqui4", GetType(System.String))
            Me.dcIndResColleLiqui4.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResColleLiqui4)

            Me.dcTelefonoColleLiqui4 = New Global.System.Data.DataColumn("TelefonoColleLiqui4", GetType(System.String))
            Me.dcTelefonoColleLiqui4.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoColleLiqui4)

            Me.dcEMailColleLiqui4 = New Global.System.Data.DataColumn("EMailColleLiqui4", GetType(System.String))
            Me.dcEMailColleLiqui4.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailColleLiqui4)

            Me.dcCodFisColleLiqui5 = New Global.System.Data.DataColumn("CodFisColleLiqui5", GetType(System.String))
            Me.dcCodFisColleLiqui5.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisColleLiqui5)

            Me.dcCodComResColleLiqui5 = New Global.System.Data.DataColumn("CodComResColleLiqui5", GetType(System.String))
            Me.dcCodComResColleLiqui5.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResColleLiqui5)

            Me.dcComResColleLiqui5 = New Global.System.Data.DataColumn("ComResColleLiqui5", GetType(System.String))
            Me.dcComResColleLiqui5.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResColleLiqui5)

            Me.dcPrResColleLiqui5 = New Global.System.Data.DataColumn("PrResColleLiqui5", GetType(System.String))
            Me.dcPrResColleLiqui5.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResColleLiqui5)

            Me.dcCapResColleLiqui5 = New Global.System.Data.DataColumn("CapResColleLiqui5", GetType(System.String))
            Me.dcCapResColleLiqui5.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResColleLiqui5)

            Me.dcIndResColleLiqui5 = New Global.System.Data.DataColumn("IndResColleLiqui5", GetType(System.String))
            Me.dcIndResColleLiqui5.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResColleLiqui5)

            Me.dcTelefonoColleLiqui5 = New Global.System.Data.DataColumn("TelefonoColleLiqui5", GetType(System.String))
            Me.dcTelefonoColleLiqui5.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoColleLiqui5)

            Me.dcEMailColleLiqui5 = New Global.System.Data.DataColumn("EMailColleLiqui5", GetType(System.String))
            Me.dcEMailColleLiqui5.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailColleLiqui5)

            ' The Pres residence block. Bridator names carry the Pres suffix, unlike DatNasPre.
            Me.dcCodFisPres = New Global.System.Data.DataColumn("CodFisPres", GetType(System.String))
            ' The Pres residence block occupies ordinals 325 to 332.
            Me.dcCodFisPres.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisPres)

            Me.dcCodComResPres = New Global.System.Data.DataColumn("CodComResPres", GetType(System.String))
            Me.dcCodComResPres.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResPres)

            Me.dcComResPres = New Global.System.Data.DataColumn("ComResPres", GetType(System.String))
            Me.dcComResPres.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResPres)

            Me.dcPrResPres = New Global.System.Data.DataColumn("PrResPres", GetType(System.String))
            Me.dcPrResPres.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResPres)

            Me.dcCapResPres = New Global.System.Data.DataColumn("CapResPres", GetType(System.String))
            Me.dcCapResPres.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResPres)

            Me.dcIndResPres = New Global.System.Data.DataColumn("IndResPres", GetType(System.String))
            Me.dcIndResPres.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResPres)

            Me.dcTelefonoPres = New Global.System.Data.DataColumn("TelefonoPres", GetType(System.String))
            Me.dcTelefonoPres.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoPres)

            Me.dcEMailPres = New Global.System.Data.DataColumn("EMailPres", GetType(System.String))
            Me.dcEMailPres.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailPres)

            ' The AmmiDel residence block uses the AmmiDel spelling, not the AmmDel spelling of
            ' bridator birth triple.
            Me.dcCodFisAmmiDel = New Global.System.Data.DataColumn("CodFisAmmiDel", GetType(System.String))
            ' The AmmiDel residence block occupies ordinals 333 to 340.
            Me.dcCodFisAmmiDel.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisAmmiDel)

            Me.dcCodComResAmmiDel = New Global.System.Data.DataColumn("CodComResAmmiDel", GetType(System.String))
            Me.dcCodComResAmmiDel.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResAmmiDel)

            Me.dcComResAmmiDel = New Global.System.Data.DataColumn("ComResAmmiDel", GetType(System.String))
            Me.dcComResAmmiDel.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResAmmiDel)

            Me.dcPrResAmmiDel = New Global.System.Data.DataColumn("PrResAmmiDel", GetType(System.String))
            Me.dcPrResAmmiDel.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResAmmiDel)

            Me.dcCapResAmmiDel = New Global.System.Data.DataColumn("CapResAmmiDel", GetType(System.String))
            Me.dcCapResAmmiDel.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResAmmiDel)

            Me.dcIndResAmmiDel = New Global.System.Data.DataColumn("IndResAmmiDel", GetType(System.String))
            Me.dcIndResAmmiDel.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResAmmiDel)

            Me.dcTelefonoAmmiDel = New Global.System.Data.DataColumn("TelefonoAmmiDel", GetType(System.String))
            Me.dcTelefonoAmmiDel.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoAmmiDel)

            Me.dcEMailAmmiDel = New Global.System.Data.DataColumn("EMailAmmiDel", GetType(System.String))
            Me.dcEMailAmmiDel.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailAmmiDel)

            Me.dcCodFisAmmiDis = New Global.System.Data.DataColumn("CodFisAmmiDis", GetType(System.String))
            ' The AmmiDis residence block occupies ordinals 341 to 348.
            Me.dcCodFisAmmiDis.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisAmmiDis)

            Me.dcCodComResAmmiDis = New Global.System.Data.DataColumn("CodComResAmmiDis", GetType(System.String))
            Me.dcCodComResAmmiDis.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResAmmiDis)

            Me.dcComResAmmiDis = New Global.System.Data.DataColumn("ComResAmmiDis", GetType(System.String))
            Me.dcComResAmmiDis.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResAmmiDis)

            Me.dcPrResAmmiDis = New Global.System.Data.DataColumn("PrResAmmiDis", GetType(System.String))
            Me.dcPrResAmmiDis.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResAmmiDis)

            Me.dcCapResAmmiDis = New Global.System.Data.DataColumn("CapResAmmiDis", GetType(System.String))
            Me.dcCapResAmmiDis.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResAmmiDis)

            Me.dcIndResAmmiDis = New Global.System.Data.DataColumn("IndResAmmiDis", GetType(System.String))
            Me.dcIndResAmmiDis.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResAmmiDis)

            Me.dcTelefonoAmmiDis = New Global.System.Data.DataColumn("TelefonoAmmiDis", GetType(System.String))
            Me.dcTelefonoAmmiDis.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoAmmiDis)

            Me.dcEMailAmmiDis = New Global.System.Data.DataColumn("EMailAmmiDis", GetType(System.String))
            Me.dcEMailAmmiDis.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailAmmiDis)

            Me.dcCodFisAmmiCon1 = New Global.System.Data.DataColumn("CodFisAmmiCon1", GetType(System.String))
            ' The AmmiCon1 residence block starts at ordinal 349. AmmiCon n begins at 349 + 8 × (n
            ' − 1), so AmmiCon5 occupies 381 to 388.
            Me.dcCodFisAmmiCon1.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisAmmiCon1)

            Me.dcCodComResAmmiCon1 = New Global.System.Data.DataColumn("CodComResAmmiCon1", GetType(System.String))
            Me.dcCodComResAmmiCon1.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResAmmiCon1)

            Me.dcComResAmmiCon1 = New Global.System.Data.DataColumn("ComResAmmiCon1", GetType(System.String))
            Me.dcComResAmmiCon1.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResAmmiCon1)

            Me.dcPrResAmmiCon1 = New Global.System.Data.DataColumn("PrResAmmiCon1", GetType(System.String))
            Me.dcPrResAmmiCon1.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResAmmiCon1)

            Me.dcCapResAmmiCon1 = New Global.System.Data.DataColumn("CapResAmmiCon1", GetType(System.String))
            Me.dcCapResAmmiCon1.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResAmmiCon1)

            Me.dcIndResAmmiCon1 = New Global.System.Data.DataColumn("IndResAmmiCon1", GetType(System.String))
            Me.dcIndResAmmiCon1.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResAmmiCon1)

            Me.dcTelefonoAmmiCon1 = New Global.System.Data.DataColumn("TelefonoAmmiCon1", GetType(System.String))
            Me.dcTelefonoAmmiCon1.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoAmmiCon1)

            Me.dcEMailAmmiCon1 = New Global.System.Data.DataColumn("EMailAmmiCon1", GetType(System.String))
            Me.dcEMailAmmiCon1.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailAmmiCon1)

            Me.dcCodFisAmmiCon2 = New Global.System.Data.DataColumn("CodFisAmmiCon2", GetType(System.String))
            Me.dcCodFisAmmiCon2.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisAmmiCon2)

            Me.dcCodComResAmmiCon2 = New Global.System.Data.DataColumn("CodComResAmmiCon2", GetType(System.String))
            Me.dcCodComResAmmiCon2.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResAmmiCon2)

            Me.dcComResAmmiCon2 = New Global.System.Data.DataColumn("ComResAmmiCon2", GetType(System.String))
            Me.dcComResAmmiCon2.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResAmmiCon2)

            Me.dcPrResAmmiCon2 = New Global.System.Data.DataColumn("PrResAmmiCon2", GetType(System.String))
            Me.dcPrResAmmiCon2.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResAmmiCon2)

            Me.dcCapResAmmiCon2 = New Global.System.Data.DataColumn("CapResAmmiCon2", GetType(System.String))
            Me.dcCapResAmmiCon2.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResAmmiCon2)

            Me.dcIndResAmmiCon2 = New Global.System.Data.DataColumn("IndResAmmiCon2", GetType(System.String))
            Me.dcIndResAmmiCon2.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResAmmiCon2)

            Me.dcTelefonoAmmiCon2 = New Global.System.Data.DataColumn("TelefonoAmmiCon2", GetType(System.String))
            Me.dcTelefonoAmmiCon2.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoAmmiCon2)

            Me.dcEMailAmmiCon2 = New Global.System.Data.DataColumn("EMailAmmiCon2", GetType(System.String))
            Me.dcEMailAmmiCon2.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailAmmiCon2)

            Me.dcCodFisAmmiCon3 = New Global.System.Data.DataColumn("CodFisAmmiCon3", GetType(System.String))
            Me.dcCodFisAmmiCon3.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisAmmiCon3)

            Me.dcCodComResAmmiCon3 = New Global.System.Data.DataColumn("CodComResAmmiCon3", GetType(System.String))
            Me.dcCodComResAmmiCon3.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResAmmiCon3)

            Me.dcComResAmmiCon3 = New Global.System.Data.DataColumn("ComResAmmiCon3", GetType(System.String))
            Me.dcComResAmmiCon3.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResAmmiCon3)

            Me.dcPrResAmmiCon3 = New Global.System.Data.DataColumn("PrResAmmiCon3", GetType(System.String))
            Me.dcPrResAmmiCon3.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResAmmiCon3)

            Me.dcCapResAmmiCon3 = New Global.System.Data.DataColumn("CapResAmmiCon3", GetType(System.String))
            Me.dcCapResAmmiCon3.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResAmmiCon3)

            Me.dcIndResAmmiCon3 = New Global.System.Data.DataColumn("IndResAmmiCon3", GetType(System.String))
            Me.dcIndResAmmiCon3.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResAmmiCon3)

            Me.dcTelefonoAmmiCon3 = New Global.System.Data.DataColumn("TelefonoAmmiCon3", GetType(System.String))
            Me.dcTelefonoAmmiCon3.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoAmmiCon3)

            Me.dcEMailAmmiCon3 = New Global.System.Data.DataColumn("EMailAmmiCon3", GetType(System.String))
            Me.dcEMailAmmiCon3.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailAmmiCon3)

            Me.dcCodFisAmmiCon4 = New Global.System.Data.DataColumn("CodFisAmmiCon4", GetType(System.String))
            Me.dcCodFisAmmiCon4.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisAmmiCon4)

            Me.dcCodComResAmmiCon4 = New Global.System.Data.DataColumn("CodComResAmmiCon4", GetType(System.String))
            Me.dcCodComResAmmiCon4.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResAmmiCon4)

            Me.dcComResAmmiCon4 = New Global.System.Data.DataColumn("ComResAmmiCon4", GetType(System.String))
            Me.dcComResAmmiCon4.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResAmmiCon4)

            Me.dcPrResAmmiCon4 = New Global.System.Data.DataColumn("PrResAmmiCon4", GetType(System.String))
            Me.dcPrResAmmiCon4.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResAmmiCon4)

            Me.dcCapResAmmiCon4 = New Global.System.Data.DataColumn("CapResAmmiCon4", GetType(System.String))
            Me.dcCapResAmmiCon4.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResAmmiCon4)

            Me.dcIndResAmmiCon4 = New Global.System.Data.DataColumn("IndResAmmiCon4", GetType(System.String))
            Me.dcIndResAmmiCon4.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResAmmiCon4)

            Me.dcTelefonoAmmiCon4 = New Global.System.Data.DataColumn("TelefonoAmmiCon4", GetType(System.String))
            Me.dcTelefonoAmmiCon4.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoAmmiCon4)

            Me.dcEMailAmmiCon4 = New Global.System.Data.DataColumn("EMailAmmiCon4", GetType(System.String))
            Me.dcEMailAmmiCon4.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailAmmiCon4)

            Me.dcCodFisAmmiCon5 = New Global.System.Data.DataColumn("CodFisAmmiCon5", GetType(System.String))
            Me.dcCodFisAmmiCon5.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisAmmiCon5)

            Me.dcCodComResAmmiCon5 = New Global.System.Data.DataColumn("CodComResAmmiCon5", GetType(System.String))
            Me.dcCodComResAmmiCon5.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResAmmiCon5)

            Me.dcComResAmmiCon5 = New Global.System.Data.DataColumn("ComResAmmiCon5", GetType(System.String))
            Me.dcComResAmmiCon5.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResAmmiCon5)

            Me.dcPrResAmmiCon5 = New Global.System.Data.DataColumn("PrResAmmiCon5", GetType(System.String))
            Me.dcPrResAmmiCon5.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResAmmiCon5)

            Me.dcCapResAmmiCon5 = New Global.System.Data.DataColumn("CapResAmmiCon5", GetType(System.String))
            Me.dcCapResAmmiCon5.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResAmmiCon5)

            Me.dcIndResAmmiCon5 = New Global.System.Data.DataColumn("IndResAmmiCon5", GetType(System.String))
            Me.dcIndResAmmiCon5.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResAmmiCon5)

            Me.dcTelefonoAmmiCon5 = New Global.System.Data.DataColumn("TelefonoAmmiCon5", GetType(System.String))
            Me.dcTelefonoAmmiCon5.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoAmmiCon5)

            Me.dcEMailAmmiCon5 = New Global.System.Data.DataColumn("EMailAmmiCon5", GetType(System.String))
            Me.dcEMailAmmiCon5.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailAmmiCon5)

            ' The PresDir residence block. PresDual, Coll, PresComi and PresCons have no residence
            ' block in this table.
            Me.dcCodFisPresDir = New Global.System.Data.DataColumn("CodFisPresDir", GetType(System.String))
            ' The PresDir residence block occupies ordinals 389 to 396.
            Me.dcCodFisPresDir.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisPresDir)

            Me.dcCodComResPresDir = New Global.System.Data.DataColumn("CodComResPresDir", GetType(System.String))
            Me.dcCodComResPresDir.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResPresDir)

            Me.dcComResPresDir = New Global.System.Data.DataColumn("ComResPresDir", GetType(System.String))
            Me.dcComResPresDir.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResPresDir)

            Me.dcPrResPresDir = New Global.System.Data.DataColumn("PrResPresDir", GetType(System.String))
            Me.dcPrResPresDir.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResPresDir)

            Me.dcCapResPresDir = New Global.System.Data.DataColumn("CapResPresDir", GetType(System.String))
            Me.dcCapResPresDir.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResPresDir)

            Me.dcIndResPresDir = New Global.System.Data.DataColumn("IndResPresDir", GetType(System.String))
            Me.dcIndResPresDir.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResPresDir)

            Me.dcTelefonoPresDir = New Global.System.Data.DataColumn("TelefonoPresDir", GetType(System.String))
            Me.dcTelefonoPresDir.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoPresDir)

            Me.dcEMailPresDir = New Global.System.Data.DataColumn("EMailPresDir", GetType(System.String))
            Me.dcEMailPresDir.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailPresDir)

            ' The PresDel residence block follows the same 16/4/28/2/5/30/12/50 widths.
            Me.dcCodFisPresDel = New Global.System.Data.DataColumn("CodFisPresDel", GetType(System.String))
            ' The PresDel residence block occupies ordinals 397 to 404, the last of the
            ' eight-column blocks.
            Me.dcCodFisPresDel.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFisPresDel)

            Me.dcCodComResPresDel = New Global.System.Data.DataColumn("CodComResPresDel", GetType(System.String))
            Me.dcCodComResPresDel.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodComResPresDel)

            Me.dcComResPresDel = New Global.System.Data.DataColumn("ComResPresDel", GetType(System.String))
            Me.dcComResPresDel.MaxLength = 28
            MyBase.Columns.Add(Me.dcComResPresDel)

            Me.dcPrResPresDel = New Global.System.Data.DataColumn("PrResPresDel", GetType(System.String))
            Me.dcPrResPresDel.MaxLength = 2
            MyBase.Columns.Add(Me.dcPrResPresDel)

            Me.dcCapResPresDel = New Global.System.Data.DataColumn("CapResPresDel", GetType(System.String))
            Me.dcCapResPresDel.MaxLength = 5
            MyBase.Columns.Add(Me.dcCapResPresDel)

            Me.dcIndResPresDel = New Global.System.Data.DataColumn("IndResPresDel", GetType(System.String))
            Me.dcIndResPresDel.MaxLength = 30
            MyBase.Columns.Add(Me.dcIndResPresDel)

            Me.dcTelefonoPresDel = New Global.System.Data.DataColumn("TelefonoPresDel", GetType(System.String))
            Me.dcTelefonoPresDel.MaxLength = 12
            MyBase.Columns.Add(Me.dcTelefonoPresDel)

            Me.dcEMailPresDel = New Global.System.Data.DataColumn("EMailPresDel", GetType(System.String))
            Me.dcEMailPresDel.MaxLength = 50
            MyBase.Columns.Add(Me.dcEMailPresDel)

            ' InsManProf is Int16.
            Me.dcInsManProf = New Global.System.Data.DataColumn("InsManProf", GetType(System.Int16))
            ' InsManProf takes ordinal 405. As an Int16 with no DefaultValue, it starts as DBNull
            ' in each new row.
            MyBase.Columns.Add(Me.dcInsManProf)

            ' DataUltimoPeriodo is an 8-character string and is the last column added. Bridator ordinal
            ' is therefore the highest in the table.
            Me.dcDataUltimoPeriodo = New Global.System.Data.DataColumn("DataUltimoPeriodo", GetType(System.String))
            Me.dcDataUltimoPeriodo.MaxLength = 8
            ' Counting from FLAG at ordinal 0, this Add brings the table to 407 columns, with
            ' DataUltimoPeriodo at ordinal 406. The unique constraint added next does not change
            ' the column count or any ordinal.
            MyBase.Columns.Add(Me.dcDataUltimoPeriodo)
            ' This runs after KeyDic is already in Columns; a constraint on a column not in this
            ' table cannot be added. Passing True makes KeyDic the table's PrimaryKey, so KeyDic
            ' rejects DBNull and Rows.Find works on a KeyDic value. While constraints are
            ' enforced, adding a second row with an existing KeyDic throws ConstraintException.
            ' Whether two keys that differ only in letter case clash follows the table's
            ' CaseSensitive setting.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("UqcBIL_001", New Global.System.Data.DataColumn() {Me.dcKeyDic}, True))
        End Sub
    End Class
End Class
