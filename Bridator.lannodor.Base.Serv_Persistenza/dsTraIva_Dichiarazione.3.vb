' Defines the _IVA_001 table of the dsTraIva_Dichiarazione DataSet. InitClass creates 211 columns
' in a fixed order, keeps each one in its dc field, and then adds a two-column unique constraint
' that becomes the table's primary key. Every column is a String with a MaxLength or an Int16,
' apart from Sys_Identity, which is an Int32 counter. Twenty-two columns carry a "PK" entry in
' ExtendedProperties. That entry is only metadata. The one key the table enforces is the pair
' KeyDic plus Sys_NumArc. The add order fixes the ordinals, and the lengths, types and that key
' set what values the table accepts.
Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Designer Generated Code "

    Partial Public Class _IVA_001DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Builds every column of _IVA_001 and bridator single unique key. Each column has no
        ''' expression, so values are stored and never computed. MappingType.Element writes each
        ''' value as a child element of the row in XML produced from the DataSet. Add order fixes
        ''' each column's ordinal, so inserting, moving or removing a column shifts the ordinal of
        ''' every column after it. Every String column has a MaxLength, and a longer value raises
        ''' ArgumentException instead of being truncated. Only Sys_Identity sets AllowDBNull False,
        ''' plus the two key columns through the constraint; every other column accepts DBNull.
        ''' </summary>
        Private Sub InitClass()
            ' FLAG takes ordinal 0. Like every column here, it is fully configured before
            ' Columns.Add hands it to the table. With a MaxLength of 1, a one-character value or
            ' an empty string is accepted, while any value of two or more characters is refused
            ' when assigned. Callers must trim or check input before writing it.
            dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            ' DatVar allows 6 characters and OraVar allows 4. The later DatVarCarD, DatVarAnaD and
            ' DatVarCarInc… columns allow 8, and the matching OraVar… columns allow 6. A value
            ' copied from DatVarCarD into DatVar therefore fits only when it has 6 characters or
            ' fewer. An 8-character value is refused, not shortened.
            dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            ' FlagEdit sits at ordinal 3 and is a separate column from FLAG, although both hold
            ' one character. Adding a column whose name is already in the collection throws
            ' DuplicateNameException. Any new column needs a name distinct from the 211 built
            ' here.
            dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            ' KeyDic has ordinal 4 and at most 4 characters. It opens the run of "PK"-tagged
            ' columns, and it is the only tagged column that also belongs to the constraint added
            ' at the end of InitClass.
            dcKeyDic = New Global.System.Data.DataColumn("KeyDic", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcKeyDic.MaxLength = 4
            ' ExtendedProperties is a hashtable-based PropertyCollection. Calling Add with "PK" a
            ' second time on the same column throws ArgumentException, so an existing tag must be
            ' changed through the indexer. The tag makes the column neither unique nor
            ' non-nullable. When the DataSet writes its XML schema, extended properties are
            ' emitted with it, so the tag travels with the schema.
            dcKeyDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyDic)
            ' KeyRagSoc allows 40 characters, while RagSoc further on allows 60. A RagSoc value
            ' longer than 40 characters therefore cannot be copied into KeyRagSoc. By contrast,
            ' KeyCodFis allows 17 and CodFis allows 16, so every CodFis value fits KeyCodFis.
            dcKeyRagSoc = New Global.System.Data.DataColumn("KeyRagSoc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcKeyRagSoc.MaxLength = 40
            dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyRagSoc)
            dcKeyCodFis = New Global.System.Data.DataColumn("KeyCodFis", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcKeyCodFis.MaxLength = 17
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyCodFis)
            ' SubIns, at ordinal 7, has no "PK" tag even though it sits between KeyCodFis and
            ' Regime, which are both tagged. A scan of ExtendedProperties for tagged columns would
            ' pass over it and pick up again at ordinal 8.
            dcSubIns = New Global.System.Data.DataColumn("SubIns", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcSubIns.MaxLength = 1
            Me.Columns.Add(dcSubIns)
            ' Regime is Int16 and has no MaxLength. Bridator only limit is the Int16 range, and DBNull
            ' is allowed despite the "PK" tag.
            dcRegime = New Global.System.Data.DataColumn("Regime", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            dcRegime.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcRegime)
            ' PrgForn is a String of up to 3 characters, not a number. Sorting and comparing on it
            ' are textual, so "10" orders before "9" unless every value is padded to the same
            ' width, as in "009" and "010".
            dcPrgForn = New Global.System.Data.DataColumn("PrgForn", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcPrgForn.MaxLength = 3
            dcPrgForn.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcPrgForn)
            ' CodCaf and CodCafCassFisc, near the end of the table, both allow 3 characters, so a
            ' value can move between them without a length error. Only CodCaf carries the "PK"
            ' tag.
            dcCodCaf = New Global.System.Data.DataColumn("CodCaf", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodCaf.MaxLength = 3
            dcCodCaf.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcCodCaf)
            ' DatConsegna is an 8-character String, not a date type, so the table performs no
            ' calendar check. Any text of up to 8 characters is stored as given. The same holds
            ' for the other 8-character columns, such as ImpDal, ImpAl, DatNas, DataCes,
            ' DatIniProc and DatNomina.
            dcDatConsegna = New Global.System.Data.DataColumn("DatConsegna", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatConsegna.MaxLength = 8
            dcDatConsegna.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcDatConsegna)
            ' CodAnag holds up to 12 characters. CodAnaD, each CodAnaInc… column and CodAnaSocD
            ' have the same width, so values copy among them without reaching MaxLength.
            dcCodAnag = New Global.System.Data.DataColumn("CodAnag", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodAnag.MaxLength = 12
            dcCodAnag.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcCodAnag)
            ' TipoDich begins a run of "PK"-tagged Int16 columns at ordinals 13 to 17. A value of
            ' another type is converted to Int16 on assignment. Text that does not parse, or a
            ' number outside the Int16 range such as 40000, raises an exception and nothing is
            ' stored.
            dcTipoDich = New Global.System.Data.DataColumn("TipoDich", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            dcTipoDich.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcTipoDich)
            dcPrgTipoDichRed = New Global.System.Data.DataColumn("PrgTipoDichRed", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            dcPrgTipoDichRed.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcPrgTipoDichRed)
            dcReddIrap = New Global.System.Data.DataColumn("ReddIrap", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            dcReddIrap.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcReddIrap)
            dcPrgTipoDichIrap = New Global.System.Data.DataColumn("PrgTipoDichIrap", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            dcPrgTipoDichIrap.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcPrgTipoDichIrap)
            dcTipoDichSemp770 = New Global.System.Data.DataColumn("TipoDichSemp770", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            dcTipoDichSemp770.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcTipoDichSemp770)
            ' CorrIntParz770, at ordinal 18, breaks the numeric run as a one-character String.
            ' Code that reads ordinals 13 to 20 as Int16 must skip this one.
            dcCorrIntParz770 = New Global.System.Data.DataColumn("CorrIntParz770", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCorrIntParz770.MaxLength = 1
            dcCorrIntParz770.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcCorrIntParz770)
            ' TipoDichIrap and TipoDichCNM, at ordinals 19 and 20, resume the tagged Int16
            ' columns. Like all Int16 columns here, they have no MaxLength line, since the length
            ' limit applies to text and not to numbers.
            dcTipoDichIrap = New Global.System.Data.DataColumn("TipoDichIrap", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            dcTipoDichIrap.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcTipoDichIrap)
            dcTipoDichCNM = New Global.System.Data.DataColumn("TipoDichCNM", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            dcTipoDichCNM.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcTipoDichCNM)
            ' ImpDal and ImpAl, at ordinals 21 and 22, are 8-character Strings, so comparing them
            ' is a text comparison. "100" is less than "99" as text, so the order of two values
            ' matches their numeric order only when both have the same width.
            dcImpDal = New Global.System.Data.DataColumn("ImpDal", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcImpDal.MaxLength = 8
            dcImpDal.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcImpDal)
            dcImpAl = New Global.System.Data.DataColumn("ImpAl", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcImpAl.MaxLength = 8
            dcImpAl.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcImpAl)
            ' Simulazione, at ordinal 23, is a tagged one-character String. Like every column
            ' outside the constraint apart from Sys_Identity, it accepts DBNull, so a row may
            ' leave it unset.
            dcSimulazione = New Global.System.Data.DataColumn("Simulazione", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcSimulazione.MaxLength = 1
            dcSimulazione.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcSimulazione)
            ' PrgTipoDichCNM is the last tagged Int16, at ordinal 24. Its position after
            ' Simulazione means that the numeric "PK" columns do not form one contiguous ordinal
            ' range.
            dcPrgTipoDichCNM = New Global.System.Data.DataColumn("PrgTipoDichCNM", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            dcPrgTipoDichCNM.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcPrgTipoDichCNM)
            ' SocFuse, at ordinal 25, closes the unbroken run of tagged columns that started with
            ' KeyDic at ordinal 4. RettPres and FisDiv come next without a tag, and CodFis picks
            ' the tag up again at ordinal 28.
            dcSocFuse = New Global.System.Data.DataColumn("SocFuse", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcSocFuse.MaxLength = 1
            dcSocFuse.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcSocFuse)
            dcRettPres = New Global.System.Data.DataColumn("RettPres", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcRettPres.MaxLength = 1
            Me.Columns.Add(dcRettPres)
            ' FisDiv is an untagged Int16 at ordinal 27, placed between two String columns.
            ' Reading it by position as text would fail, because its stored value is an Int16.
            dcFisDiv = New Global.System.Data.DataColumn("FisDiv", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcFisDiv)
            ' CodFis allows 16 characters, the same as CodFisD and each CodFisInc…. ParIva and
            ' CodFisSoc allow 11, so a 16-character CodFis value does not fit in either of those.
            dcCodFis = New Global.System.Data.DataColumn("CodFis", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            dcCodFis.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcCodFis)
            dcParIva = New Global.System.Data.DataColumn("ParIva", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcParIva.MaxLength = 11
            Me.Columns.Add(dcParIva)
            ' Artig and AmmStr, at ordinals 30 and 31, are one-character Strings. Each accepts any
            ' single character, and the table does not restrict which letters are used.
            dcArtig = New Global.System.Data.DataColumn("Artig", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcArtig.MaxLength = 1
            Me.Columns.Add(dcArtig)
            dcAmmStr = New Global.System.Data.DataColumn("AmmStr", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcAmmStr.MaxLength = 1
            Me.Columns.Add(dcAmmStr)
            ' EMail accepts up to 50 characters. No format check exists in the schema, so any text
            ' of that length is stored. Only RagSoc and DenSocDic, at 60 characters, are wider.
            dcEMail = New Global.System.Data.DataColumn("EMail", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcEMail.MaxLength = 50
            Me.Columns.Add(dcEMail)
            ' CodEst (3 characters) and DesEst (24 characters) are matched by CodEstD and DesEstD,
            ' which have the same lengths. Values can therefore be copied pairwise between the two
            ' sets without a length error.
            dcCodEst = New Global.System.Data.DataColumn("CodEst", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3
            Me.Columns.Add(dcCodEst)
            dcDesEst = New Global.System.Data.DataColumn("DesEst", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDesEst.MaxLength = 24
            Me.Columns.Add(dcDesEst)
            ' NumIdIva allows 20 characters, which is wider than both ParIva at 11 and CodFis at
            ' 16. A value from either of those fits here, but a NumIdIva value longer than 11
            ' characters does not fit back into ParIva.
            dcNumIdIva = New Global.System.Data.DataColumn("NumIdIva", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcNumIdIva.MaxLength = 20
            Me.Columns.Add(dcNumIdIva)
            ' Cognome and CognomeD allow 24 characters, while each CognomeInc… column allows 38. A
            ' 30-character value from CognomeInc is refused by Cognome, but any Cognome value fits
            ' CognomeInc. Nome, NomeD and NomeInc… all allow 20.
            dcCognome = New Global.System.Data.DataColumn("Cognome", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCognome.MaxLength = 24
            Me.Columns.Add(dcCognome)
            dcNome = New Global.System.Data.DataColumn("Nome", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcNome.MaxLength = 20
            Me.Columns.Add(dcNome)
            ' DatNas (8 characters) comes before Sesso (1 character) at ordinals 38 and 39. In the
            ' D group the order is reversed: SessoD is at 72 and DatNasD is at 73. Offsets between
            ' these matching columns are therefore not constant.
            dcDatNas = New Global.System.Data.DataColumn("DatNas", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatNas.MaxLength = 8
            Me.Columns.Add(dcDatNas)
            dcSesso = New Global.System.Data.DataColumn("Sesso", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcSesso.MaxLength = 1
            Me.Columns.Add(dcSesso)
            ' CodComNas (4 characters), ComNas (40) and ProNas (2) take ordinals 40 to 42. ComNas
            ' and ComNasD allow 40 characters, but ComNasInc…, ComFis and ComFor allow 28. A
            ' 35-character value fits only the first two.
            dcCodComNas = New Global.System.Data.DataColumn("CodComNas", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodComNas.MaxLength = 4
            Me.Columns.Add(dcCodComNas)
            dcComNas = New Global.System.Data.DataColumn("ComNas", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcComNas.MaxLength = 40
            Me.Columns.Add(dcComNas)
            dcProNas = New Global.System.Data.DataColumn("ProNas", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcProNas.MaxLength = 2
            Me.Columns.Add(dcProNas)
            ' RagSoc and DenSocDic share the widest limit in the table, 60 characters. KeyRagSoc
            ' allows only 40, so not every RagSoc value fits KeyRagSoc.
            dcRagSoc = New Global.System.Data.DataColumn("RagSoc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcRagSoc.MaxLength = 60
            Me.Columns.Add(dcRagSoc)
            ' Natura is an Int16 at ordinal 44, surrounded by String columns. It accepts DBNull,
            ' so reading it as a number requires a null check first.
            dcNatura = New Global.System.Data.DataColumn("Natura", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcNatura)
            ' IndFis (30 characters), CapFis (5), CodComFis (4), ComFis (28) and ProFis (2) fill
            ' ordinals 45 to 49. Nothing in the schema checks that CapFis holds digits.
            dcIndFis = New Global.System.Data.DataColumn("IndFis", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcIndFis.MaxLength = 30
            Me.Columns.Add(dcIndFis)
            dcCapFis = New Global.System.Data.DataColumn("CapFis", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCapFis.MaxLength = 5
            Me.Columns.Add(dcCapFis)
            dcCodComFis = New Global.System.Data.DataColumn("CodComFis", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodComFis.MaxLength = 4
            Me.Columns.Add(dcCodComFis)
            dcComFis = New Global.System.Data.DataColumn("ComFis", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcComFis.MaxLength = 28
            Me.Columns.Add(dcComFis)
            dcProFis = New Global.System.Data.DataColumn("ProFis", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcProFis.MaxLength = 2
            Me.Columns.Add(dcProFis)
            ' The For group uses the same five lengths as the Fis group, but in a different order.
            ' CodComFor, ComFor and ProFor come first, at 50 to 52, while IndFor and CapFor come
            ' last, at 53 and 54. For example, IndFis is at 45 and IndFor is at 53, but CapFis is
            ' at 46 and CapFor is at 54, with CodComFis at 47 and CodComFor at 50.
            dcCodComFor = New Global.System.Data.DataColumn("CodComFor", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodComFor.MaxLength = 4
            Me.Columns.Add(dcCodComFor)
            dcComFor = New Global.System.Data.DataColumn("ComFor", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcComFor.MaxLength = 28
            Me.Columns.Add(dcComFor)
            dcProFor = New Global.System.Data.DataColumn("ProFor", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcProFor.MaxLength = 2
            Me.Columns.Add(dcProFor)
            dcIndFor = New Global.System.Data.DataColumn("IndFor", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcIndFor.MaxLength = 30
            Me.Columns.Add(dcIndFor)
            dcCapFor = New Global.System.Data.DataColumn("CapFor", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCapFor.MaxLength = 5
            Me.Columns.Add(dcCapFor)
            ' Telefono and Fax allow 14 characters each, as do TelefonoD and every TelefonoInc….
            ' Telephone values therefore copy across all these columns without a length error.
            dcTelefono = New Global.System.Data.DataColumn("Telefono", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcTelefono.MaxLength = 14
            Me.Columns.Add(dcTelefono)
            dcFax = New Global.System.Data.DataColumn("Fax", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcFax.MaxLength = 14
            Me.Columns.Add(dcFax)
            ' DataCes, at ordinal 57, is an 8-character String like the other date-named columns.
            ' Ordering by it is textual, not chronological, unless every value has the same fixed
            ' layout.
            dcDataCes = New Global.System.Data.DataColumn("DataCes", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDataCes.MaxLength = 8
            Me.Columns.Add(dcDataCes)
            ' CodAnaD, DatVarCarD, OraVarCarD, DatVarAnaD, OraVarAnaD and CodFisD fill ordinals 58
            ' to 63. They have the lengths 12, 8, 6, 8, 6 and 16, which are the same as the first
            ' six columns of each Inc block. The first Inc block starts 38 ordinals later, so
            ' CodFisD is at 63 and CodFisInc is at 101.
            dcCodAnaD = New Global.System.Data.DataColumn("CodAnaD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodAnaD.MaxLength = 12
            Me.Columns.Add(dcCodAnaD)
            dcDatVarCarD = New Global.System.Data.DataColumn("DatVarCarD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatVarCarD.MaxLength = 8
            Me.Columns.Add(dcDatVarCarD)
            dcOraVarCarD = New Global.System.Data.DataColumn("OraVarCarD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcOraVarCarD.MaxLength = 6
            Me.Columns.Add(dcOraVarCarD)
            dcDatVarAnaD = New Global.System.Data.DataColumn("DatVarAnaD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatVarAnaD.MaxLength = 8
            Me.Columns.Add(dcDatVarAnaD)
            dcOraVarAnaD = New Global.System.Data.DataColumn("OraVarAnaD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcOraVarAnaD.MaxLength = 6
            Me.Columns.Add(dcOraVarAnaD)
            dcCodFisD = New Global.System.Data.DataColumn("CodFisD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodFisD.MaxLength = 16
            Me.Columns.Add(dcCodFisD)
            ' CodFisSoc allows 11 characters, the same as ParIva but less than CodFis. A
            ' 16-character value cannot be stored here.
            dcCodFisSoc = New Global.System.Data.DataColumn("CodFisSoc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodFisSoc.MaxLength = 11
            Me.Columns.Add(dcCodFisSoc)
            ' CodCar is Int16 and sits among string columns. Bridator limit is the Int16 range, not a
            ' length.
            dcCodCar = New Global.System.Data.DataColumn("CodCar", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcCodCar)
            ' Art74b, at ordinal 66, is a one-character String with no tag. Like the other
            ' single-character columns, it stores DBNull until a value is assigned.
            dcArt74b = New Global.System.Data.DataColumn("Art74b", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcArt74b.MaxLength = 1
            Me.Columns.Add(dcArt74b)
            ' DatIniProc and DatFinProc, at ordinals 67 and 68, are 8-character Strings. The
            ' schema does not require the first to be lower than the second, and any ordering
            ' check between them is textual.
            dcDatIniProc = New Global.System.Data.DataColumn("DatIniProc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatIniProc.MaxLength = 8
            Me.Columns.Add(dcDatIniProc)
            dcDatFinProc = New Global.System.Data.DataColumn("DatFinProc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatFinProc.MaxLength = 8
            Me.Columns.Add(dcDatFinProc)
            dcNoTerm = New Global.System.Data.DataColumn("NoTerm", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcNoTerm.MaxLength = 1
            Me.Columns.Add(dcNoTerm)
            ' CognomeD through ProNasD, at ordinals 70 to 76, reuse the lengths of Cognome through
            ' ProNas: 24, 20, 1, 8, 4, 40 and 2. In this group SessoD comes before DatNasD, so
            ' CognomeD is 34 ordinals after Cognome but SessoD is only 33 after Sesso.
            dcCognomeD = New Global.System.Data.DataColumn("CognomeD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCognomeD.MaxLength = 24
            Me.Columns.Add(dcCognomeD)
            dcNomeD = New Global.System.Data.DataColumn("NomeD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcNomeD.MaxLength = 20
            Me.Columns.Add(dcNomeD)
            dcSessoD = New Global.System.Data.DataColumn("SessoD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcSessoD.MaxLength = 1
            Me.Columns.Add(dcSessoD)
            dcDatNasD = New Global.System.Data.DataColumn("DatNasD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatNasD.MaxLength = 8
            Me.Columns.Add(dcDatNasD)
            dcCodComNasD = New Global.System.Data.DataColumn("CodComNasD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodComNasD.MaxLength = 4
            Me.Columns.Add(dcCodComNasD)
            dcComNasD = New Global.System.Data.DataColumn("ComNasD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcComNasD.MaxLength = 40
            Me.Columns.Add(dcComNasD)
            dcProNasD = New Global.System.Data.DataColumn("ProNasD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcProNasD.MaxLength = 2
            Me.Columns.Add(dcProNasD)
            ' TelefonoD, at ordinal 77, has the same 14-character limit as Telefono. After it come
            ' CodEstD, DesEstD, StatoFedD, LocResD and IndEstD.
            dcTelefonoD = New Global.System.Data.DataColumn("TelefonoD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcTelefonoD.MaxLength = 14
            Me.Columns.Add(dcTelefonoD)
            ' CodEstD allows 3 characters, and DesEstD, StatoFedD and LocResD allow 24 each.
            ' IndEstD allows 35, which is wider than IndFis, IndFor and IndFisF at 30. A
            ' 32-character address fits IndEstD but not those three.
            dcCodEstD = New Global.System.Data.DataColumn("CodEstD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodEstD.MaxLength = 3
            Me.Columns.Add(dcCodEstD)
            dcDesEstD = New Global.System.Data.DataColumn("DesEstD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDesEstD.MaxLength = 24
            Me.Columns.Add(dcDesEstD)
            dcStatoFedD = New Global.System.Data.DataColumn("StatoFedD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcStatoFedD.MaxLength = 24
            Me.Columns.Add(dcStatoFedD)
            dcLocResD = New Global.System.Data.DataColumn("LocResD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcLocResD.MaxLength = 24
            Me.Columns.Add(dcLocResD)
            dcIndEstD = New Global.System.Data.DataColumn("IndEstD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcIndEstD.MaxLength = 35
            Me.Columns.Add(dcIndEstD)
            ' DatNomina (8 characters) and ScaForn (1 character), at ordinals 83 and 84, separate
            ' the D group from the F group. Neither column carries a tag or a non-null rule.
            dcDatNomina = New Global.System.Data.DataColumn("DatNomina", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatNomina.MaxLength = 8
            Me.Columns.Add(dcDatNomina)
            dcScaForn = New Global.System.Data.DataColumn("ScaForn", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcScaForn.MaxLength = 1
            Me.Columns.Add(dcScaForn)
            ' IndFisF, CapFisF, CodComFisF, ComFisF and ProFisF repeat the Fis group in the same
            ' order and with the same lengths, exactly 40 ordinals later. IndFis at 45 maps to
            ' IndFisF at 85, and ProFis at 49 maps to ProFisF at 89.
            dcIndFisF = New Global.System.Data.DataColumn("IndFisF", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcIndFisF.MaxLength = 30
            Me.Columns.Add(dcIndFisF)
            dcCapFisF = New Global.System.Data.DataColumn("CapFisF", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCapFisF.MaxLength = 5
            Me.Columns.Add(dcCapFisF)
            dcCodComFisF = New Global.System.Data.DataColumn("CodComFisF", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodComFisF.MaxLength = 4
            Me.Columns.Add(dcCodComFisF)
            dcComFisF = New Global.System.Data.DataColumn("ComFisF", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcComFisF.MaxLength = 28
            Me.Columns.Add(dcComFisF)
            dcProFisF = New Global.System.Data.DataColumn("ProFisF", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcProFisF.MaxLength = 2
            Me.Columns.Add(dcProFisF)
            ' The one-character MailInviata… flags are not contiguous. MailInviataDich through
            ' MailInviataImpTel sit at ordinals 91 to 94, MailInviataSaldo and MailInviataCirc at
            ' 198 and 199, and MailInviataVers at 206. NonInviareMail, at ordinal 90, sits just
            ' before the first range. A loop over these flags by ordinal needs three ranges.
            dcNonInviareMail = New Global.System.Data.DataColumn("NonInviareMail", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcNonInviareMail.MaxLength = 1
            Me.Columns.Add(dcNonInviareMail)
            dcMailInviataDich = New Global.System.Data.DataColumn("MailInviataDich", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcMailInviataDich.MaxLength = 1
            Me.Columns.Add(dcMailInviataDich)
            dcMailInviata26LP = New Global.System.Data.DataColumn("MailInviata26LP", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcMailInviata26LP.MaxLength = 1
            Me.Columns.Add(dcMailInviata26LP)
            dcMailInviataTrasSog = New Global.System.Data.DataColumn("MailInviataTrasSog", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcMailInviataTrasSog.MaxLength = 1
            Me.Columns.Add(dcMailInviataTrasSog)
            dcMailInviataImpTel = New Global.System.Data.DataColumn("MailInviataImpTel", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcMailInviataImpTel.MaxLength = 1
            Me.Columns.Add(dcMailInviataImpTel)
            ' StampaScar is an Int16 at ordinal 95. It is the last column before the first Inc
            ' block, whose CodAnaInc therefore takes ordinal 96.
            dcStampaScar = New Global.System.Data.DataColumn("StampaScar", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcStampaScar)
            ' This is the first of five intermediary blocks. This one has no suffix, and the
            ' others end in 2, 3, 4 and 5. Each block has the same 20 columns in the same order
            ' with the same types and lengths, so the ordinal of a given field in block n is 20 ×
            ' (n − 1) past bridator ordinal in this block. Changing a length or adding a column in only
            ' one block breaks that symmetry.
            dcCodAnaInc = New Global.System.Data.DataColumn("CodAnaInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodAnaInc.MaxLength = 12
            Me.Columns.Add(dcCodAnaInc)
            dcDatVarCarInc = New Global.System.Data.DataColumn("DatVarCarInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatVarCarInc.MaxLength = 8
            Me.Columns.Add(dcDatVarCarInc)
            dcOraVarCarInc = New Global.System.Data.DataColumn("OraVarCarInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcOraVarCarInc.MaxLength = 6
            Me.Columns.Add(dcOraVarCarInc)
            dcDatVarAnaInc = New Global.System.Data.DataColumn("DatVarAnaInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatVarAnaInc.MaxLength = 8
            Me.Columns.Add(dcDatVarAnaInc)
            dcOraVarAnaInc = New Global.System.Data.DataColumn("OraVarAnaInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcOraVarAnaInc.MaxLength = 6
            Me.Columns.Add(dcOraVarAnaInc)
            dcCodFisInc = New Global.System.Data.DataColumn("CodFisInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodFisInc.MaxLength = 16
            Me.Columns.Add(dcCodFisInc)
            ' Each CognomeInc… column allows 38 characters, wider than Cognome and CognomeD at 24.
            ' When a value moves from an Inc block into the main or D columns, it must be checked
            ' against the smaller limit.
            dcCognomeInc = New Global.System.Data.DataColumn("CognomeInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCognomeInc.MaxLength = 38
            Me.Columns.Add(dcCognomeInc)
            dcNomeInc = New Global.System.Data.DataColumn("NomeInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcNomeInc.MaxLength = 20
            Me.Columns.Add(dcNomeInc)
            dcSessoInc = New Global.System.Data.DataColumn("SessoInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcSessoInc.MaxLength = 1
            Me.Columns.Add(dcSessoInc)
            dcDatNasInc = New Global.System.Data.DataColumn("DatNasInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatNasInc.MaxLength = 8
            Me.Columns.Add(dcDatNasInc)
            dcCodComNasInc = New Global.System.Data.DataColumn("CodComNasInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodComNasInc.MaxLength = 4
            Me.Columns.Add(dcCodComNasInc)
            ' Each ComNasInc… column allows 28 characters, not the 40 allowed by ComNas and
            ' ComNasD. A 35-character value stored in ComNas cannot be copied into ComNasInc.
            dcComNasInc = New Global.System.Data.DataColumn("ComNasInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcComNasInc.MaxLength = 28
            Me.Columns.Add(dcComNasInc)
            dcProNasInc = New Global.System.Data.DataColumn("ProNasInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcProNasInc.MaxLength = 2
            Me.Columns.Add(dcProNasInc)
            ' TipoSoggInc is the only Int16 in each Inc block. It sits at ordinal 109, and in
            ' later blocks at 129, 149, 169 and 189. Code that treats a block's columns as text
            ' must skip that one position.
            dcTipoSoggInc = New Global.System.Data.DataColumn("TipoSoggInc", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoSoggInc)
            ' CodComResInc, ComResInc, ProResInc, IndResInc and CapResInc use the lengths 4, 28,
            ' 2, 30 and 5, in the same order as the For group. Values therefore copy from
            ' CodComFor through CapFor without a length error.
            dcCodComResInc = New Global.System.Data.DataColumn("CodComResInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodComResInc.MaxLength = 4
            Me.Columns.Add(dcCodComResInc)
            dcComResInc = New Global.System.Data.DataColumn("ComResInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcComResInc.MaxLength = 28
            Me.Columns.Add(dcComResInc)
            dcProResInc = New Global.System.Data.DataColumn("ProResInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcProResInc.MaxLength = 2
            Me.Columns.Add(dcProResInc)
            dcIndResInc = New Global.System.Data.DataColumn("IndResInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcIndResInc.MaxLength = 30
            Me.Columns.Add(dcIndResInc)
            dcCapResInc = New Global.System.Data.DataColumn("CapResInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCapResInc.MaxLength = 5
            Me.Columns.Add(dcCapResInc)
            dcTelefonoInc = New Global.System.Data.DataColumn("TelefonoInc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcTelefonoInc.MaxLength = 14
            Me.Columns.Add(dcTelefonoInc)
            ' CodAnaInc2 starts the second block at ordinal 116, which is 96 plus 20. As a worked
            ' case, TelefonoInc at ordinal 115 has its counterpart TelefonoInc2 at ordinal 135.
            dcCodAnaInc2 = New Global.System.Data.DataColumn("CodAnaInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodAnaInc2.MaxLength = 12
            Me.Columns.Add(dcCodAnaInc2)
            dcDatVarCarInc2 = New Global.System.Data.DataColumn("DatVarCarInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatVarCarInc2.MaxLength = 8
            Me.Columns.Add(dcDatVarCarInc2)
            dcOraVarCarInc2 = New Global.System.Data.DataColumn("OraVarCarInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcOraVarCarInc2.MaxLength = 6
            Me.Columns.Add(dcOraVarCarInc2)
            dcDatVarAnaInc2 = New Global.System.Data.DataColumn("DatVarAnaInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatVarAnaInc2.MaxLength = 8
            Me.Columns.Add(dcDatVarAnaInc2)
            dcOraVarAnaInc2 = New Global.System.Data.DataColumn("OraVarAnaInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcOraVarAnaInc2.MaxLength = 6
            Me.Columns.Add(dcOraVarAnaInc2)
            dcCodFisInc2 = New Global.System.Data.DataColumn("CodFisInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodFisInc2.MaxLength = 16
            Me.Columns.Add(dcCodFisInc2)
            dcCognomeInc2 = New Global.System.Data.DataColumn("CognomeInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCognomeInc2.MaxLength = 38
            Me.Columns.Add(dcCognomeInc2)
            dcNomeInc2 = New Global.System.Data.DataColumn("NomeInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcNomeInc2.MaxLength = 20
            Me.Columns.Add(dcNomeInc2)
            dcSessoInc2 = New Global.System.Data.DataColumn("SessoInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcSessoInc2.MaxLength = 1
            Me.Columns.Add(dcSessoInc2)
            dcDatNasInc2 = New Global.System.Data.DataColumn("DatNasInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatNasInc2.MaxLength = 8
            Me.Columns.Add(dcDatNasInc2)
            dcCodComNasInc2 = New Global.System.Data.DataColumn("CodComNasInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodComNasInc2.MaxLength = 4
            Me.Columns.Add(dcCodComNasInc2)
            dcComNasInc2 = New Global.System.Data.DataColumn("ComNasInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcComNasInc2.MaxLength = 28
            Me.Columns.Add(dcComNasInc2)
            dcProNasInc2 = New Global.System.Data.DataColumn("ProNasInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcProNasInc2.MaxLength = 2
            Me.Columns.Add(dcProNasInc2)
            dcTipoSoggInc2 = New Global.System.Data.DataColumn("TipoSoggInc2", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoSoggInc2)
            dcCodComResInc2 = New Global.System.Data.DataColumn("CodComResInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodComResInc2.MaxLength = 4
            Me.Columns.Add(dcCodComResInc2)
            dcComResInc2 = New Global.System.Data.DataColumn("ComResInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcComResInc2.MaxLength = 28
            Me.Columns.Add(dcComResInc2)
            dcProResInc2 = New Global.System.Data.DataColumn("ProResInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcProResInc2.MaxLength = 2
            Me.Columns.Add(dcProResInc2)
            dcIndResInc2 = New Global.System.Data.DataColumn("IndResInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcIndResInc2.MaxLength = 30
            Me.Columns.Add(dcIndResInc2)
            dcCapResInc2 = New Global.System.Data.DataColumn("CapResInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCapResInc2.MaxLength = 5
            Me.Columns.Add(dcCapResInc2)
            dcTelefonoInc2 = New Global.System.Data.DataColumn("TelefonoInc2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcTelefonoInc2.MaxLength = 14
            Me.Columns.Add(dcTelefonoInc2)
            ' CodAnaInc3 starts the third block at ordinal 136. CognomeInc3 is at 142, which is
            ' 102 plus 40, and TipoSoggInc3 is at 149.
            dcCodAnaInc3 = New Global.System.Data.DataColumn("CodAnaInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodAnaInc3.MaxLength = 12
            Me.Columns.Add(dcCodAnaInc3)
            dcDatVarCarInc3 = New Global.System.Data.DataColumn("DatVarCarInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatVarCarInc3.MaxLength = 8
            Me.Columns.Add(dcDatVarCarInc3)
            dcOraVarCarInc3 = New Global.System.Data.DataColumn("OraVarCarInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcOraVarCarInc3.MaxLength = 6
            Me.Columns.Add(dcOraVarCarInc3)
            dcDatVarAnaInc3 = New Global.System.Data.DataColumn("DatVarAnaInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatVarAnaInc3.MaxLength = 8
            Me.Columns.Add(dcDatVarAnaInc3)
            dcOraVarAnaInc3 = New Global.System.Data.DataColumn("OraVarAnaInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcOraVarAnaInc3.MaxLength = 6
            Me.Columns.Add(dcOraVarAnaInc3)
            dcCodFisInc3 = New Global.System.Data.DataColumn("CodFisInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodFisInc3.MaxLength = 16
            Me.Columns.Add(dcCodFisInc3)
            dcCognomeInc3 = New Global.System.Data.DataColumn("CognomeInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCognomeInc3.MaxLength = 38
            Me.Columns.Add(dcCognomeInc3)
            dcNomeInc3 = New Global.System.Data.DataColumn("NomeInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcNomeInc3.MaxLength = 20
            Me.Columns.Add(dcNomeInc3)
            dcSessoInc3 = New Global.System.Data.DataColumn("SessoInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcSessoInc3.MaxLength = 1
            Me.Columns.Add(dcSessoInc3)
            dcDatNasInc3 = New Global.System.Data.DataColumn("DatNasInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatNasInc3.MaxLength = 8
            Me.Columns.Add(dcDatNasInc3)
            dcCodComNasInc3 = New Global.System.Data.DataColumn("CodComNasInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodComNasInc3.MaxLength = 4
            Me.Columns.Add(dcCodComNasInc3)
            dcComNasInc3 = New Global.System.Data.DataColumn("ComNasInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcComNasInc3.MaxLength = 28
            Me.Columns.Add(dcComNasInc3)
            dcProNasInc3 = New Global.System.Data.DataColumn("ProNasInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcProNasInc3.MaxLength = 2
            Me.Columns.Add(dcProNasInc3)
            dcTipoSoggInc3 = New Global.System.Data.DataColumn("TipoSoggInc3", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoSoggInc3)
            dcCodComResInc3 = New Global.System.Data.DataColumn("CodComResInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodComResInc3.MaxLength = 4
            Me.Columns.Add(dcCodComResInc3)
            dcComResInc3 = New Global.System.Data.DataColumn("ComResInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcComResInc3.MaxLength = 28
            Me.Columns.Add(dcComResInc3)
            dcProResInc3 = New Global.System.Data.DataColumn("ProResInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcProResInc3.MaxLength = 2
            Me.Columns.Add(dcProResInc3)
            dcIndResInc3 = New Global.System.Data.DataColumn("IndResInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcIndResInc3.MaxLength = 30
            Me.Columns.Add(dcIndResInc3)
            dcCapResInc3 = New Global.System.Data.DataColumn("CapResInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCapResInc3.MaxLength = 5
            Me.Columns.Add(dcCapResInc3)
            dcTelefonoInc3 = New Global.System.Data.DataColumn("TelefonoInc3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcTelefonoInc3.MaxLength = 14
            Me.Columns.Add(dcTelefonoInc3)
            ' CodAnaInc4 starts the fourth block at ordinal 156. CodFisInc4 is at 161, which is
            ' 101 plus 60, and it keeps the 16-character limit of CodFisInc.
            dcCodAnaInc4 = New Global.System.Data.DataColumn("CodAnaInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodAnaInc4.MaxLength = 12
            Me.Columns.Add(dcCodAnaInc4)
            dcDatVarCarInc4 = New Global.System.Data.DataColumn("DatVarCarInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatVarCarInc4.MaxLength = 8
            Me.Columns.Add(dcDatVarCarInc4)
            dcOraVarCarInc4 = New Global.System.Data.DataColumn("OraVarCarInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcOraVarCarInc4.MaxLength = 6
            Me.Columns.Add(dcOraVarCarInc4)
            dcDatVarAnaInc4 = New Global.System.Data.DataColumn("DatVarAnaInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatVarAnaInc4.MaxLength = 8
            Me.Columns.Add(dcDatVarAnaInc4)
            dcOraVarAnaInc4 = New Global.System.Data.DataColumn("OraVarAnaInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcOraVarAnaInc4.MaxLength = 6
            Me.Columns.Add(dcOraVarAnaInc4)
            dcCodFisInc4 = New Global.System.Data.DataColumn("CodFisInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodFisInc4.MaxLength = 16
            Me.Columns.Add(dcCodFisInc4)
            dcCognomeInc4 = New Global.System.Data.DataColumn("CognomeInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCognomeInc4.MaxLength = 38
            Me.Columns.Add(dcCognomeInc4)
            dcNomeInc4 = New Global.System.Data.DataColumn("NomeInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcNomeInc4.MaxLength = 20
            Me.Columns.Add(dcNomeInc4)
            dcSessoInc4 = New Global.System.Data.DataColumn("SessoInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcSessoInc4.MaxLength = 1
            Me.Columns.Add(dcSessoInc4)
            dcDatNasInc4 = New Global.System.Data.DataColumn("DatNasInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatNasInc4.MaxLength = 8
            Me.Columns.Add(dcDatNasInc4)
            dcCodComNasInc4 = New Global.System.Data.DataColumn("CodComNasInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodComNasInc4.MaxLength = 4
            Me.Columns.Add(dcCodComNasInc4)
            dcComNasInc4 = New Global.System.Data.DataColumn("ComNasInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcComNasInc4.MaxLength = 28
            Me.Columns.Add(dcComNasInc4)
            dcProNasInc4 = New Global.System.Data.DataColumn("ProNasInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcProNasInc4.MaxLength = 2
            Me.Columns.Add(dcProNasInc4)
            dcTipoSoggInc4 = New Global.System.Data.DataColumn("TipoSoggInc4", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoSoggInc4)
            dcCodComResInc4 = New Global.System.Data.DataColumn("CodComResInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodComResInc4.MaxLength = 4
            Me.Columns.Add(dcCodComResInc4)
            dcComResInc4 = New Global.System.Data.DataColumn("ComResInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcComResInc4.MaxLength = 28
            Me.Columns.Add(dcComResInc4)
            dcProResInc4 = New Global.System.Data.DataColumn("ProResInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcProResInc4.MaxLength = 2
            Me.Columns.Add(dcProResInc4)
            dcIndResInc4 = New Global.System.Data.DataColumn("IndResInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcIndResInc4.MaxLength = 30
            Me.Columns.Add(dcIndResInc4)
            dcCapResInc4 = New Global.System.Data.DataColumn("CapResInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCapResInc4.MaxLength = 5
            Me.Columns.Add(dcCapResInc4)
            dcTelefonoInc4 = New Global.System.Data.DataColumn("TelefonoInc4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcTelefonoInc4.MaxLength = 14
            Me.Columns.Add(dcTelefonoInc4)
            ' CodAnaInc5 starts the fifth and last block at ordinal 176. The block ends with
            ' TelefonoInc5 at 195.
            dcCodAnaInc5 = New Global.System.Data.DataColumn("CodAnaInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodAnaInc5.MaxLength = 12
            Me.Columns.Add(dcCodAnaInc5)
            dcDatVarCarInc5 = New Global.System.Data.DataColumn("DatVarCarInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatVarCarInc5.MaxLength = 8
            Me.Columns.Add(dcDatVarCarInc5)
            dcOraVarCarInc5 = New Global.System.Data.DataColumn("OraVarCarInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcOraVarCarInc5.MaxLength = 6
            Me.Columns.Add(dcOraVarCarInc5)
            dcDatVarAnaInc5 = New Global.System.Data.DataColumn("DatVarAnaInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatVarAnaInc5.MaxLength = 8
            Me.Columns.Add(dcDatVarAnaInc5)
            dcOraVarAnaInc5 = New Global.System.Data.DataColumn("OraVarAnaInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcOraVarAnaInc5.MaxLength = 6
            Me.Columns.Add(dcOraVarAnaInc5)
            dcCodFisInc5 = New Global.System.Data.DataColumn("CodFisInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodFisInc5.MaxLength = 16
            Me.Columns.Add(dcCodFisInc5)
            dcCognomeInc5 = New Global.System.Data.DataColumn("CognomeInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCognomeInc5.MaxLength = 38
            Me.Columns.Add(dcCognomeInc5)
            dcNomeInc5 = New Global.System.Data.DataColumn("NomeInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcNomeInc5.MaxLength = 20
            Me.Columns.Add(dcNomeInc5)
            dcSessoInc5 = New Global.System.Data.DataColumn("SessoInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcSessoInc5.MaxLength = 1
            Me.Columns.Add(dcSessoInc5)
            dcDatNasInc5 = New Global.System.Data.DataColumn("DatNasInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDatNasInc5.MaxLength = 8
            Me.Columns.Add(dcDatNasInc5)
            dcCodComNasInc5 = New Global.System.Data.DataColumn("CodComNasInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodComNasInc5.MaxLength = 4
            Me.Columns.Add(dcCodComNasInc5)
            dcComNasInc5 = New Global.System.Data.DataColumn("ComNasInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcComNasInc5.MaxLength = 28
            Me.Columns.Add(dcComNasInc5)
            dcProNasInc5 = New Global.System.Data.DataColumn("ProNasInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcProNasInc5.MaxLength = 2
            Me.Columns.Add(dcProNasInc5)
            dcTipoSoggInc5 = New Global.System.Data.DataColumn("TipoSoggInc5", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoSoggInc5)
            dcCodComResInc5 = New Global.System.Data.DataColumn("CodComResInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodComResInc5.MaxLength = 4
            Me.Columns.Add(dcCodComResInc5)
            dcComResInc5 = New Global.System.Data.DataColumn("ComResInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcComResInc5.MaxLength = 28
            Me.Columns.Add(dcComResInc5)
            dcProResInc5 = New Global.System.Data.DataColumn("ProResInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcProResInc5.MaxLength = 2
            Me.Columns.Add(dcProResInc5)
            dcIndResInc5 = New Global.System.Data.DataColumn("IndResInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcIndResInc5.MaxLength = 30
            Me.Columns.Add(dcIndResInc5)
            dcCapResInc5 = New Global.System.Data.DataColumn("CapResInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCapResInc5.MaxLength = 5
            Me.Columns.Add(dcCapResInc5)
            dcTelefonoInc5 = New Global.System.Data.DataColumn("TelefonoInc5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcTelefonoInc5.MaxLength = 14
            Me.Columns.Add(dcTelefonoInc5)
            ' CodAnaSocD, at ordinal 196, follows the Inc blocks. Adding a sixth block in front of
            ' it would shift this column and every column after it, up to Sys_Identity, by 20.
            dcCodAnaSocD = New Global.System.Data.DataColumn("CodAnaSocD", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodAnaSocD.MaxLength = 12
            Me.Columns.Add(dcCodAnaSocD)
            ' DenSocDic allows 60 characters, the same as RagSoc. A value moves between those two
            ' without a length error, but not into KeyRagSoc when it is longer than 40.
            dcDenSocDic = New Global.System.Data.DataColumn("DenSocDic", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcDenSocDic.MaxLength = 60
            Me.Columns.Add(dcDenSocDic)
            dcMailInviataSaldo = New Global.System.Data.DataColumn("MailInviataSaldo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcMailInviataSaldo.MaxLength = 1
            Me.Columns.Add(dcMailInviataSaldo)
            dcMailInviataCirc = New Global.System.Data.DataColumn("MailInviataCirc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcMailInviataCirc.MaxLength = 1
            Me.Columns.Add(dcMailInviataCirc)
            ' ForzaDati and StartUp are one-character Strings, at ordinals 200 and 202. Between
            ' them sits VariazioneCF, an Int16 at 201, so these three neighbouring columns do not
            ' share one type.
            dcForzaDati = New Global.System.Data.DataColumn("ForzaDati", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcForzaDati.MaxLength = 1
            Me.Columns.Add(dcForzaDati)
            dcVariazioneCF = New Global.System.Data.DataColumn("VariazioneCF", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcVariazioneCF)
            dcStartUp = New Global.System.Data.DataColumn("StartUp", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcStartUp.MaxLength = 1
            Me.Columns.Add(dcStartUp)
            ' StatoTelDichIva, StatoTelDichIva26 and StatoTelDichIva74 are consecutive Int16
            ' columns at ordinals 203 to 205. Each one accepts DBNull and any value in the Int16
            ' range.
            dcStatoTelDichIva = New Global.System.Data.DataColumn("StatoTelDichIva", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoTelDichIva)
            dcStatoTelDichIva26 = New Global.System.Data.DataColumn("StatoTelDichIva26", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoTelDichIva26)
            dcStatoTelDichIva74 = New Global.System.Data.DataColumn("StatoTelDichIva74", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoTelDichIva74)
            dcMailInviataVers = New Global.System.Data.DataColumn("MailInviataVers", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcMailInviataVers.MaxLength = 1
            Me.Columns.Add(dcMailInviataVers)
            ' CodCafCassFisc, at ordinal 207, allows 3 characters like CodCaf, but it carries no
            ' "PK" tag. StatoOTPImpTelIva, an Int16, follows at 208.
            dcCodCafCassFisc = New Global.System.Data.DataColumn("CodCafCassFisc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcCodCafCassFisc.MaxLength = 3
            Me.Columns.Add(dcCodCafCassFisc)
            dcStatoOTPImpTelIva = New Global.System.Data.DataColumn("StatoOTPImpTelIva", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoOTPImpTelIva)
            ' Sys_NumArc, at ordinal 209, is the second column of the enforced key, even though it
            ' has no "PK" tag. With at most 3 characters, it pairs with KeyDic so that the same
            ' KeyDic value can appear once per distinct Sys_NumArc. For example, KeyDic "A1" may
            ' appear with Sys_NumArc "001" and again with "002", but not twice with "001".
            dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is the only Int32 column and the last one, at ordinal 210. It lies
            ' outside the constraint, so the table keeps no uniqueness rule on it.
            dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            ' A row whose Sys_Identity is DBNull is refused with NoNullAllowedException. Rows
            ' created through the table normally get a generated value, so this rule mostly
            ' affects code that clears the column or loads rows without it.
            dcSys_Identity.AllowDBNull = False
            ' AutoIncrement lets the table supply the value, but it does not make the column
            ' unique. A value assigned explicitly can repeat one already present without any
            ' error.
            dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, the table's counter produces 1 for the first generated
            ' value, then 2, then 3, and so on, all within this table instance.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity must be added before the constraint that follows. The constraint refers
            ' to KeyDic and Sys_NumArc, and both columns already belong to this table at that
            ' point. As the primary key, the pair also drives Rows.Find, which takes the two
            ' values in the order KeyDic, Sys_NumArc.
            Me.Columns.Add(dcSys_Identity)
            ' Passing True makes this constraint the table's primary key. KeyDic plus Sys_NumArc
            ' must be unique, and both columns become non-nullable. Adding a row that repeats the
            ' pair throws ConstraintException, and a row with either value null throws
            ' NoNullAllowedException. Unless CaseSensitive is switched on for the table or bridator
            ' DataSet, key values that differ only in letter case count as duplicates.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("UqcIVA_001", New Global.System.Data.DataColumn() {dcKeyDic, dcSys_NumArc}, True))
        End Sub 'InitClass

#End Region
    End Class


End Class
