' Defines, inside the data set ds760_001, a typed table whose InitClass method builds the whole
' schema in one pass. Each stored column gets a .NET type, and each text column gets a MaxLength.
' A group of columns is tagged with a "PK" extended property, and a final unique constraint makes
' KeyDic plus Sys_NumArc the table's primary key. Each dc… field refers to the same DataColumn
' object that is placed in Me.Columns, so code using the field and code looking the column up by
' name work on one column. Every later check on assigned values relies on the columns defined
' here, so InitClass must run once per table instance, before rows are added.
Partial Public Class ds760_001
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_001DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


#Region " Inizializza Classe "
        ''' <summary>
        ''' Builds every column of the table and then the unique key. The order matters in two ways.
        ''' Each column's ordinal is bridator position in this sequence, so inserting a column in the
        ''' middle shifts the index of every later column. The constraint at the end can only refer
        ''' to columns that have already been added to Me.Columns. No column gets a DefaultValue, so
        ''' a new row holds DBNull everywhere except Sys_Identity and whatever the caller sets.
        ''' </summary>
        Private Sub InitClass()
            ' Every column here uses the same four-argument constructor: a name, a type, Nothing
            ' as the expression, and MappingType.Element. The Nothing expression makes it an
            ' ordinary stored column rather than a computed one. Element means WriteXml writes its
            ' value as a child element named after the column. Columns.Add rejects a name already
            ' in the collection, so each name in this method must appear once. Running InitClass a
            ' second time on the same table throws a DuplicateNameException at the first Add.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Once MaxLength is set, it is checked on every assignment. Writing "AB" to FLAG
            ' throws an ArgumentException because two characters exceed the limit of 1, while a
            ' single character or DBNull is accepted. The same rule applies to each String column
            ' below with its own limit, so the caller has to check or shorten a value before
            ' assigning it.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            ' DatVar is limited to 6 characters and OraVar to 4. The later DatVar…/OraVar… pairs
            ' allow 8 and 6, so a value taken from one of those longer columns does not fit here
            ' if it uses bridator full width.
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            ' KeyDic is the fifth column created here and the only PK-flagged column that also
            ' belongs to the unique constraint at the end. That constraint is created as the
            ' primary key, so KeyDic also becomes non-nullable. A row added with KeyDic still
            ' DBNull therefore fails in the same way as one without Sys_NumArc. Its limit of 4
            ' characters bounds the first half of the table key.
            dcKeyDic = New System.Data.DataColumn("KeyDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyDic.MaxLength = 4
            ' The "PK" entry is only stored in the column's ExtendedProperties collection. It
            ' creates no constraint, does not change AllowDBNull, and is not used by Rows.Find.
            ' Counting the Add calls in this method, 27 columns carry it, all created between
            ' KeyDic and PrgTipoDichCNM. Of those, only KeyDic is in the enforced key, while
            ' Sys_NumArc is in that key but carries no flag. Code that reads the flags and code
            ' that reads PrimaryKey therefore see different sets of columns.
            dcKeyDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyDic)
            ' KeyRagSoc accepts up to 40 characters, while Denom1 and Denom2, created later,
            ' accept 60. A 50-character value fits either Denom column but throws if it is also
            ' written here. Any copy from those longer columns into this one has to be shortened
            ' to 40 characters first.
            dcKeyRagSoc = New System.Data.DataColumn("KeyRagSoc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyRagSoc.MaxLength = 40
            dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyRagSoc)
            ' KeyCodFis allows 17 characters, one more than the 16 allowed by CodFisR, the
            ' CodFisInc… columns and the CodFisInt… columns. Any value held in one of those fits
            ' here. The reverse copy works only up to 16 characters: a 17-character value taken
            ' from KeyCodFis throws when written to CodFisR.
            dcKeyCodFis = New System.Data.DataColumn("KeyCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyCodFis.MaxLength = 17
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKeyCodFis)
            ' SubIns sits between the KeyCodFis and C_CodReg flag groups without a "PK" flag of
            ' its own, so the flagged columns do not form one unbroken run. Code that relies on
            ' the flags has to read ExtendedProperties column by column rather than assume a range
            ' of ordinals.
            dcSubIns = New System.Data.DataColumn("SubIns", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSubIns.MaxLength = 1
            Me.Columns.Add(dcSubIns)
            ' The four C_… columns are all PK-flagged, with limits of 1, 2, 4 and 8 characters in
            ' the order they are created. CodReg_Irap, created much later, allows 2 characters. A
            ' two-character value stored there therefore throws if it is copied into C_CodReg,
            ' whose limit is 1.
            dcC_CodReg = New System.Data.DataColumn("C_CodReg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_CodReg.MaxLength = 1
            dcC_CodReg.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcC_CodReg)
            dcC_CodPro = New System.Data.DataColumn("C_CodPro", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_CodPro.MaxLength = 2
            dcC_CodPro.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcC_CodPro)
            dcC_CodCom = New System.Data.DataColumn("C_CodCom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_CodCom.MaxLength = 4
            dcC_CodCom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcC_CodCom)
            dcC_CodZon = New System.Data.DataColumn("C_CodZon", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_CodZon.MaxLength = 8
            dcC_CodZon.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcC_CodZon)
            ' KEYCAF, KEYCAF_CNM, KEYCAF_IRAP and CodCafCassFisc all use a limit of 3, as do
            ' Sys_NumArc and the three PrgForn columns. A three-character value can move between
            ' any of them without failing a length check. Of these, only KEYCAF and its two
            ' suffixed copies carry the "PK" flag.
            dcKEYCAF = New System.Data.DataColumn("KEYCAF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKEYCAF.MaxLength = 3
            dcKEYCAF.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKEYCAF)
            ' SocEnte is the first Int16 column. MaxLength is not set on it or on any other Int16
            ' column, since that limit only governs string data. The bound here is the Int16
            ' range: 32767 can be stored, while 32768 cannot be converted to Int16 and the
            ' assignment fails.
            dcSocEnte = New System.Data.DataColumn("SocEnte", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSocEnte)
            ' SocEnteSav is an independent stored column. Nothing in this table ties bridator value to
            ' SocEnte, so keeping the two in step is up to whoever writes the row.
            dcSocEnteSav = New System.Data.DataColumn("SocEnteSav", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSocEnteSav)
            dcEntiPubblici = New System.Data.DataColumn("EntiPubblici", GetType(String), Nothing, System.Data.MappingType.Element)
            dcEntiPubblici.MaxLength = 1
            Me.Columns.Add(dcEntiPubblici)
            ' PrgForn is a String column of up to 3 characters, even though the PrgTipoDich…
            ' columns nearby are Int16. If digits are stored here, sorting or a Select comparison
            ' on this column compares characters, not numbers, so "10" comes before "9". A number
            ' written here as text must also fit 3 characters: 999 fits and 1000 throws.
            dcPrgForn = New System.Data.DataColumn("PrgForn", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPrgForn.MaxLength = 3
            dcPrgForn.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcPrgForn)
            ' ScaForn holds one character and, unlike PrgForn and KEYCAF beside it, has no "PK"
            ' flag. The _CNM set repeats this, with ScaForn_CNM unflagged. ScaForn_IRAP is not
            ' created with its set at all; it appears far down the table.
            dcScaForn = New System.Data.DataColumn("ScaForn", GetType(String), Nothing, System.Data.MappingType.Element)
            dcScaForn.MaxLength = 1
            Me.Columns.Add(dcScaForn)
            ' CodAnag allows 12 characters, the same limit as CodAnaR, CodAnaSocR and the five
            ' CodAnaInc… columns. A value can be copied between any of them without a length
            ' error. Of these columns, only CodAnag carries the "PK" flag.
            dcCodAnag = New System.Data.DataColumn("CodAnag", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodAnag.MaxLength = 12
            dcCodAnag.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcCodAnag)
            ' KEYCAF_CNM and PrgForn_CNM repeat the types, limits and flags of KEYCAF and PrgForn
            ' exactly. Because each suffixed copy matches its unsuffixed column, a value moved
            ' from one set to the other passes the same length check at both ends.
            dcKEYCAF_CNM = New System.Data.DataColumn("KEYCAF_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKEYCAF_CNM.MaxLength = 3
            dcKEYCAF_CNM.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKEYCAF_CNM)
            dcPrgForn_CNM = New System.Data.DataColumn("PrgForn_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPrgForn_CNM.MaxLength = 3
            dcPrgForn_CNM.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcPrgForn_CNM)
            dcScaForn_CNM = New System.Data.DataColumn("ScaForn_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcScaForn_CNM.MaxLength = 1
            Me.Columns.Add(dcScaForn_CNM)
            ' TipoDich and its _CNM and _IRAP variants are Int16 columns with the "PK" flag, so
            ' the flag is not limited to text columns. DBNull is still accepted in all of them,
            ' since the flag sets no AllowDBNull rule. A key check built on the flags has to test
            ' these columns for DBNull itself.
            dcTipoDich = New System.Data.DataColumn("TipoDich", GetType(Int16), Nothing, System.Data.MappingType.Element)
            dcTipoDich.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcTipoDich)
            dcTipoDich_CNM = New System.Data.DataColumn("TipoDich_CNM", GetType(Int16), Nothing, System.Data.MappingType.Element)
            dcTipoDich_CNM.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcTipoDich_CNM)
            ' Stato is both Int16 and PK-flagged. StatoTelDich…, StatoPost and the StatoOTPImpTel…
            ' columns created later are also Int16 but carry no flag. A search for PK-flagged
            ' columns therefore returns Stato and none of those.
            dcStato = New System.Data.DataColumn("Stato", GetType(Int16), Nothing, System.Data.MappingType.Element)
            dcStato.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcStato)
            dcTipoDich_IRAP = New System.Data.DataColumn("TipoDich_IRAP", GetType(Int16), Nothing, System.Data.MappingType.Element)
            dcTipoDich_IRAP.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcTipoDich_IRAP)
            dcKEYCAF_IRAP = New System.Data.DataColumn("KEYCAF_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKEYCAF_IRAP.MaxLength = 3
            dcKEYCAF_IRAP.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcKEYCAF_IRAP)
            dcPrgForn_IRAP = New System.Data.DataColumn("PrgForn_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPrgForn_IRAP.MaxLength = 3
            dcPrgForn_IRAP.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcPrgForn_IRAP)
            ' PrgTipoDichRed, ReddIrap, PrgTipoDichIrap and, further on, PrgTipoDichCNM are Int16
            ' and PK-flagged. Each holds whole numbers from -32768 to 32767 and stays DBNull until
            ' set. Code that reads them must check IsNull first, because CShort applied to DBNull
            ' throws an InvalidCastException.
            dcPrgTipoDichRed = New System.Data.DataColumn("PrgTipoDichRed", GetType(Int16), Nothing, System.Data.MappingType.Element)
            dcPrgTipoDichRed.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcPrgTipoDichRed)
            dcReddIrap = New System.Data.DataColumn("ReddIrap", GetType(Int16), Nothing, System.Data.MappingType.Element)
            dcReddIrap.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcReddIrap)
            dcPrgTipoDichIrap = New System.Data.DataColumn("PrgTipoDichIrap", GetType(Int16), Nothing, System.Data.MappingType.Element)
            dcPrgTipoDichIrap.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcPrgTipoDichIrap)
            ' TipoDichSemp770 is Int16 and CorrIntParz770 is a one-character String, yet both
            ' carry the "PK" flag. A comparison that walks the flagged columns therefore meets
            ' both numeric and text values in the same set and has to handle each type.
            dcTipoDichSemp770 = New System.Data.DataColumn("TipoDichSemp770", GetType(Int16), Nothing, System.Data.MappingType.Element)
            dcTipoDichSemp770.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcTipoDichSemp770)
            dcCorrIntParz770 = New System.Data.DataColumn("CorrIntParz770", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCorrIntParz770.MaxLength = 1
            dcCorrIntParz770.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcCorrIntParz770)
            ' IniPer and FinPer are 8-character String columns, not DateTime, so the table checks
            ' only their length. Any text of up to 8 characters is accepted, no calendar check is
            ' made, and nothing here requires IniPer to come before FinPer. Select and sort
            ' compare these values as text, so their order matches time order only when every
            ' stored value uses the same fixed-width layout.
            dcIniPer = New System.Data.DataColumn("IniPer", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIniPer.MaxLength = 8
            dcIniPer.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcIniPer)
            dcFinPer = New System.Data.DataColumn("FinPer", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFinPer.MaxLength = 8
            dcFinPer.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcFinPer)
            ' Simulazione is a one-character PK-flagged column. A second character is rejected by
            ' MaxLength exactly as for FLAG, and DBNull is accepted since the flag adds no
            ' non-null rule.
            dcSimulazione = New System.Data.DataColumn("Simulazione", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSimulazione.MaxLength = 1
            dcSimulazione.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcSimulazione)
            ' PrgTipoDichCNM is the last column given the "PK" flag; no column created after this
            ' line carries one.
            dcPrgTipoDichCNM = New System.Data.DataColumn("PrgTipoDichCNM", GetType(Int16), Nothing, System.Data.MappingType.Element)
            dcPrgTipoDichCNM.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcPrgTipoDichCNM)
            ' StatoTelDich, StatoTelDichIrap and StatoTelDichCNM are three separate Int16 columns
            ' with nothing in this table linking them, so setting one leaves the other two as they
            ' were. The StatoOTPImpTel… columns near the end follow the same three-way split and
            ' the same independence.
            dcStatoTelDich = New System.Data.DataColumn("StatoTelDich", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoTelDich)
            dcStatoTelDichIrap = New System.Data.DataColumn("StatoTelDichIrap", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoTelDichIrap)
            dcStatoTelDichCNM = New System.Data.DataColumn("StatoTelDichCNM", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoTelDichCNM)
            ' CodFis and ParIva share the 11-character limit also used by FisFus and
            ' CodFisSocDic_IRAP, so values move among these four columns without a length failure.
            dcCodFis = New System.Data.DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 11
            Me.Columns.Add(dcCodFis)
            dcParIva = New System.Data.DataColumn("ParIva", GetType(String), Nothing, System.Data.MappingType.Element)
            dcParIva.MaxLength = 11
            Me.Columns.Add(dcParIva)
            ' DatAppBil and DatTermine are 8-character text columns like IniPer and FinPer. The
            ' same holds for them: length is checked, while content and order are not.
            dcDatAppBil = New System.Data.DataColumn("DatAppBil", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatAppBil.MaxLength = 8
            Me.Columns.Add(dcDatAppBil)
            dcDatTermine = New System.Data.DataColumn("DatTermine", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatTermine.MaxLength = 8
            Me.Columns.Add(dcDatTermine)
            ' TelefonoS and Fax allow 14 characters, the same as TelefonoR and every TelefonoInc…
            ' column. A 15-character number fails in all of them, and one of 14 or fewer can be
            ' copied between any of them.
            dcTelefonoS = New System.Data.DataColumn("TelefonoS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTelefonoS.MaxLength = 14
            Me.Columns.Add(dcTelefonoS)
            dcFax = New System.Data.DataColumn("Fax", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFax.MaxLength = 14
            Me.Columns.Add(dcFax)
            ' Denom1 and Denom2 are independent 60-character columns. The table does not split a
            ' longer text across them: assigning 61 characters to Denom1 throws and leaves Denom2
            ' untouched. Spreading a long value over both columns is up to the caller.
            dcDenom1 = New System.Data.DataColumn("Denom1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDenom1.MaxLength = 60
            Me.Columns.Add(dcDenom1)
            dcDenom2 = New System.Data.DataColumn("Denom2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDenom2.MaxLength = 60
            Me.Columns.Add(dcDenom2)
            ' EMail holds at most 50 characters, so a 51-character address throws on assignment.
            ' The person groups further down have telephone columns but no e-mail column, so this
            ' is the only place such a value can be stored.
            dcEMail = New System.Data.DataColumn("EMail", GetType(String), Nothing, System.Data.MappingType.Element)
            dcEMail.MaxLength = 50
            Me.Columns.Add(dcEMail)
            ' The …Leg address group uses limits of 4, 28, 2, 30 and 5 for its CodCom, Com, Pro,
            ' Ind and Cap columns. The …Fis group and each residence group in the Inc blocks use
            ' the same five limits, so an address can be copied field by field between any of
            ' them. The birth-place columns share only the first three limits and have no Ind or
            ' Cap column.
            dcCodComLeg = New System.Data.DataColumn("CodComLeg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComLeg.MaxLength = 4
            Me.Columns.Add(dcCodComLeg)
            dcComLeg = New System.Data.DataColumn("ComLeg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComLeg.MaxLength = 28
            Me.Columns.Add(dcComLeg)
            dcProLeg = New System.Data.DataColumn("ProLeg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProLeg.MaxLength = 2
            Me.Columns.Add(dcProLeg)
            dcIndLeg = New System.Data.DataColumn("IndLeg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIndLeg.MaxLength = 30
            Me.Columns.Add(dcIndLeg)
            dcCapLeg = New System.Data.DataColumn("CapLeg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCapLeg.MaxLength = 5
            Me.Columns.Add(dcCapLeg)
            ' CodComFis starts the second address group, whose five columns mirror the …Leg group
            ' in order and length. Nothing in the table links the two groups, so changing one
            ' address leaves the other unchanged.
            dcCodComFis = New System.Data.DataColumn("CodComFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComFis.MaxLength = 4
            Me.Columns.Add(dcCodComFis)
            dcComFis = New System.Data.DataColumn("ComFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComFis.MaxLength = 28
            Me.Columns.Add(dcComFis)
            dcProFis = New System.Data.DataColumn("ProFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProFis.MaxLength = 2
            Me.Columns.Add(dcProFis)
            dcIndFis = New System.Data.DataColumn("IndFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIndFis.MaxLength = 30
            Me.Columns.Add(dcIndFis)
            dcCapFis = New System.Data.DataColumn("CapFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCapFis.MaxLength = 5
            Me.Columns.Add(dcCapFis)
            dcCodReg_Irap = New System.Data.DataColumn("CodReg_Irap", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodReg_Irap.MaxLength = 2
            Me.Columns.Add(dcCodReg_Irap)
            ' Natura, SituazCM, EventiEcc, CanoneRAI, Onlus and CodSetAtt are Int16, while Situaz,
            ' EnteAss and GrandiContr among them are one-character strings. Code that reads this
            ' area must use each column's own type. A boxed String from Situaz cannot be
            ' DirectCast to Short, and an Int16 from SituazCM is not a String.
            dcNatura = New System.Data.DataColumn("Natura", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNatura)
            dcSituaz = New System.Data.DataColumn("Situaz", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSituaz.MaxLength = 1
            Me.Columns.Add(dcSituaz)
            dcSituazCM = New System.Data.DataColumn("SituazCM", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSituazCM)
            dcFisFus = New System.Data.DataColumn("FisFus", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFisFus.MaxLength = 11
            Me.Columns.Add(dcFisFus)
            dcEventiEcc = New System.Data.DataColumn("EventiEcc", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEventiEcc)
            dcEnteAss = New System.Data.DataColumn("EnteAss", GetType(String), Nothing, System.Data.MappingType.Element)
            dcEnteAss.MaxLength = 1
            Me.Columns.Add(dcEnteAss)
            dcGrandiContr = New System.Data.DataColumn("GrandiContr", GetType(String), Nothing, System.Data.MappingType.Element)
            dcGrandiContr.MaxLength = 1
            Me.Columns.Add(dcGrandiContr)
            ' CanoneRAI and Onlus are Int16 rather than one-character strings like many
            ' single-value columns here. An unset value reads as DBNull, not 0, so IsNull has to
            ' be checked before the value is used as a number.
            dcCanoneRAI = New System.Data.DataColumn("CanoneRAI", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCanoneRAI)
            dcOnlus = New System.Data.DataColumn("Onlus", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcOnlus)
            dcCodSetAtt = New System.Data.DataColumn("CodSetAtt", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCodSetAtt)
            ' The legal-representative block (…R) starts here. Bridator Dat…/Ora… columns allow 8 and 6
            ' characters, unlike DatVar and OraVar at the top of the table.
            dcCodAnaR = New System.Data.DataColumn("CodAnaR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodAnaR.MaxLength = 12
            Me.Columns.Add(dcCodAnaR)
            dcDatVarCarR = New System.Data.DataColumn("DatVarCarR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarCarR.MaxLength = 8
            Me.Columns.Add(dcDatVarCarR)
            dcOraVarCarR = New System.Data.DataColumn("OraVarCarR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarCarR.MaxLength = 6
            Me.Columns.Add(dcOraVarCarR)
            dcDatVarAnaR = New System.Data.DataColumn("DatVarAnaR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarAnaR.MaxLength = 8
            Me.Columns.Add(dcDatVarAnaR)
            dcOraVarAnaR = New System.Data.DataColumn("OraVarAnaR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarAnaR.MaxLength = 6
            Me.Columns.Add(dcOraVarAnaR)
            ' DatCarOldR and DatCarR, created a few lines below, are separate 8-character columns.
            ' Writing one never changes the other, so any copy between them is the caller's job
            ' and must fit 8 characters.
            dcDatCarOldR = New System.Data.DataColumn("DatCarOldR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatCarOldR.MaxLength = 8
            Me.Columns.Add(dcDatCarOldR)
            ' CodFisR and the other 16-character columns are longer than CodFis, ParIva, FisFus
            ' and CodFisSocDic_IRAP at 11, even though CodFisSocDic_IRAP is created right after
            ' this line. Copying a 16-character value from this group into any of those four
            ' throws, while values of 11 characters or fewer fit everywhere.
            dcCodFisR = New System.Data.DataColumn("CodFisR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisR.MaxLength = 16
            Me.Columns.Add(dcCodFisR)
            dcCodAnaSocR = New System.Data.DataColumn("CodAnaSocR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodAnaSocR.MaxLength = 12
            Me.Columns.Add(dcCodAnaSocR)
            dcCodFisSocDic_IRAP = New System.Data.DataColumn("CodFisSocDic_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisSocDic_IRAP.MaxLength = 11
            Me.Columns.Add(dcCodFisSocDic_IRAP)
            ' CognomeR allows 38 characters and NomeR 20, the same limits as the CognomeInc… and
            ' NomeInc… columns. CognomeInt and its _CNM and _IRAP copies allow 60, so a
            ' 45-character surname fits the …Int columns but throws in CognomeR or any CognomeInc…
            ' column. NomeInt keeps the 20-character limit, so first names can be copied freely
            ' between all groups.
            dcCognomeR = New System.Data.DataColumn("CognomeR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCognomeR.MaxLength = 38
            Me.Columns.Add(dcCognomeR)
            dcNomeR = New System.Data.DataColumn("NomeR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNomeR.MaxLength = 20
            Me.Columns.Add(dcNomeR)
            dcSessoR = New System.Data.DataColumn("SessoR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSessoR.MaxLength = 1
            Me.Columns.Add(dcSessoR)
            dcDatNasR = New System.Data.DataColumn("DatNasR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatNasR.MaxLength = 8
            Me.Columns.Add(dcDatNasR)
            dcCodComNasR = New System.Data.DataColumn("CodComNasR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComNasR.MaxLength = 4
            Me.Columns.Add(dcCodComNasR)
            dcComNasR = New System.Data.DataColumn("ComNasR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComNasR.MaxLength = 28
            Me.Columns.Add(dcComNasR)
            dcProNasR = New System.Data.DataColumn("ProNasR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProNasR.MaxLength = 2
            Me.Columns.Add(dcProNasR)
            ' CodCarR is the only Int16 column among the columns from CodAnaR to TelefonoR; all
            ' the others are text. It needs an IsNull check before conversion, while DatCarR next
            ' to it is an 8-character string with only a length check.
            dcCodCarR = New System.Data.DataColumn("CodCarR", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCodCarR)
            dcDatCarR = New System.Data.DataColumn("DatCarR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatCarR.MaxLength = 8
            Me.Columns.Add(dcDatCarR)
            dcTelefonoR = New System.Data.DataColumn("TelefonoR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTelefonoR.MaxLength = 14
            Me.Columns.Add(dcTelefonoR)
            dcRifConv = New System.Data.DataColumn("RifConv", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcRifConv)
            ' NonInviareMail and the MailInviata… columns here are independent one-character
            ' strings, and NonInviareMailCNM and MailInviataCNM repeat the pair for the _CNM set.
            ' The table does not stop a row from having both NonInviareMail and MailInviataSoc
            ' set. Any rule between them has to be enforced by the code that writes them.
            dcNonInviareMail = New System.Data.DataColumn("NonInviareMail", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNonInviareMail.MaxLength = 1
            Me.Columns.Add(dcNonInviareMail)
            dcMailInviataSoc = New System.Data.DataColumn("MailInviataSoc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInviataSoc.MaxLength = 1
            Me.Columns.Add(dcMailInviataSoc)
            dcMailInviataEnti = New System.Data.DataColumn("MailInviataEnti", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInviataEnti.MaxLength = 1
            Me.Columns.Add(dcMailInviataEnti)
            dcMailInviataImpTel = New System.Data.DataColumn("MailInviataImpTel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInviataImpTel.MaxLength = 1
            Me.Columns.Add(dcMailInviataImpTel)
            dcNonInviareMailCNM = New System.Data.DataColumn("NonInviareMailCNM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNonInviareMailCNM.MaxLength = 1
            Me.Columns.Add(dcNonInviareMailCNM)
            dcMailInviataCNM = New System.Data.DataColumn("MailInviataCNM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInviataCNM.MaxLength = 1
            Me.Columns.Add(dcMailInviataCNM)
            ' MailInvImpTelCNM, like MailImpTelIrap and MailInvVersamenti later, does not follow
            ' the "MailInviata" & suffix naming used by most mail columns. Code that builds column
            ' names from that pattern misses these three and has to name them explicitly.
            dcMailInvImpTelCNM = New System.Data.DataColumn("MailInvImpTelCNM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInvImpTelCNM.MaxLength = 1
            Me.Columns.Add(dcMailInvImpTelCNM)
            ' CodAnaInc opens the first of five contiguous blocks: Inc, Inc2, Inc3, Inc4 and Inc5.
            ' Each block has twenty columns in the same order: CodAna, DatVarCar, OraVarCar,
            ' DatVarAna, OraVarAna, CodFis, Cognome, Nome, Sesso, DatNas, CodComNas, ComNas,
            ' ProNas, TipoSogg, CodComRes, ComRes, ProRes, IndRes, CapRes, Telefono. Because each
            ' block is twenty columns long, a column in block n comes 20 × (n − 1) positions after
            ' its match in the first block. For example, CodFisInc3 is created 40 positions after
            ' CodFisInc.
            dcCodAnaInc = New System.Data.DataColumn("CodAnaInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodAnaInc.MaxLength = 12
            Me.Columns.Add(dcCodAnaInc)
            dcDatVarCarInc = New System.Data.DataColumn("DatVarCarInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarCarInc.MaxLength = 8
            Me.Columns.Add(dcDatVarCarInc)
            dcOraVarCarInc = New System.Data.DataColumn("OraVarCarInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarCarInc.MaxLength = 6
            Me.Columns.Add(dcOraVarCarInc)
            dcDatVarAnaInc = New System.Data.DataColumn("DatVarAnaInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarAnaInc.MaxLength = 8
            Me.Columns.Add(dcDatVarAnaInc)
            dcOraVarAnaInc = New System.Data.DataColumn("OraVarAnaInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarAnaInc.MaxLength = 6
            Me.Columns.Add(dcOraVarAnaInc)
            dcCodFisInc = New System.Data.DataColumn("CodFisInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisInc.MaxLength = 16
            Me.Columns.Add(dcCodFisInc)
            dcCognomeInc = New System.Data.DataColumn("CognomeInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCognomeInc.MaxLength = 38
            Me.Columns.Add(dcCognomeInc)
            dcNomeInc = New System.Data.DataColumn("NomeInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNomeInc.MaxLength = 20
            Me.Columns.Add(dcNomeInc)
            dcSessoInc = New System.Data.DataColumn("SessoInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSessoInc.MaxLength = 1
            Me.Columns.Add(dcSessoInc)
            dcDatNasInc = New System.Data.DataColumn("DatNasInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatNasInc.MaxLength = 8
            Me.Columns.Add(dcDatNasInc)
            dcCodComNasInc = New System.Data.DataColumn("CodComNasInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComNasInc.MaxLength = 4
            Me.Columns.Add(dcCodComNasInc)
            dcComNasInc = New System.Data.DataColumn("ComNasInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComNasInc.MaxLength = 28
            Me.Columns.Add(dcComNasInc)
            dcProNasInc = New System.Data.DataColumn("ProNasInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProNasInc.MaxLength = 2
            Me.Columns.Add(dcProNasInc)
            ' TipoSoggInc is the only Int16 column in its block; the other nineteen are strings.
            ' TipoSoggInc2 through TipoSoggInc5 hold the same position in their blocks. Code that
            ' walks a block generically has to handle Int16 and DBNull at this position.
            dcTipoSoggInc = New System.Data.DataColumn("TipoSoggInc", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoSoggInc)
            dcCodComResInc = New System.Data.DataColumn("CodComResInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComResInc.MaxLength = 4
            Me.Columns.Add(dcCodComResInc)
            dcComResInc = New System.Data.DataColumn("ComResInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComResInc.MaxLength = 28
            Me.Columns.Add(dcComResInc)
            dcProResInc = New System.Data.DataColumn("ProResInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProResInc.MaxLength = 2
            Me.Columns.Add(dcProResInc)
            dcIndResInc = New System.Data.DataColumn("IndResInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIndResInc.MaxLength = 30
            Me.Columns.Add(dcIndResInc)
            dcCapResInc = New System.Data.DataColumn("CapResInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCapResInc.MaxLength = 5
            Me.Columns.Add(dcCapResInc)
            dcTelefonoInc = New System.Data.DataColumn("TelefonoInc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTelefonoInc.MaxLength = 14
            Me.Columns.Add(dcTelefonoInc)
            ' Second intermediary block. Bridator lengths and types must stay identical to the
            ' unsuffixed block above, or moving a filing agent between slots can overflow a
            ' column.
            dcCodAnaInc2 = New System.Data.DataColumn("CodAnaInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodAnaInc2.MaxLength = 12
            Me.Columns.Add(dcCodAnaInc2)
            dcDatVarCarInc2 = New System.Data.DataColumn("DatVarCarInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarCarInc2.MaxLength = 8
            Me.Columns.Add(dcDatVarCarInc2)
            dcOraVarCarInc2 = New System.Data.DataColumn("OraVarCarInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarCarInc2.MaxLength = 6
            Me.Columns.Add(dcOraVarCarInc2)
            dcDatVarAnaInc2 = New System.Data.DataColumn("DatVarAnaInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarAnaInc2.MaxLength = 8
            Me.Columns.Add(dcDatVarAnaInc2)
            dcOraVarAnaInc2 = New System.Data.DataColumn("OraVarAnaInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarAnaInc2.MaxLength = 6
            Me.Columns.Add(dcOraVarAnaInc2)
            dcCodFisInc2 = New System.Data.DataColumn("CodFisInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisInc2.MaxLength = 16
            Me.Columns.Add(dcCodFisInc2)
            dcCognomeInc2 = New System.Data.DataColumn("CognomeInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCognomeInc2.MaxLength = 38
            Me.Columns.Add(dcCognomeInc2)
            dcNomeInc2 = New System.Data.DataColumn("NomeInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNomeInc2.MaxLength = 20
            Me.Columns.Add(dcNomeInc2)
            dcSessoInc2 = New System.Data.DataColumn("SessoInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSessoInc2.MaxLength = 1
            Me.Columns.Add(dcSessoInc2)
            dcDatNasInc2 = New System.Data.DataColumn("DatNasInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatNasInc2.MaxLength = 8
            Me.Columns.Add(dcDatNasInc2)
            dcCodComNasInc2 = New System.Data.DataColumn("CodComNasInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComNasInc2.MaxLength = 4
            Me.Columns.Add(dcCodComNasInc2)
            dcComNasInc2 = New System.Data.DataColumn("ComNasInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComNasInc2.MaxLength = 28
            Me.Columns.Add(dcComNasInc2)
            dcProNasInc2 = New System.Data.DataColumn("ProNasInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProNasInc2.MaxLength = 2
            Me.Columns.Add(dcProNasInc2)
            dcTipoSoggInc2 = New System.Data.DataColumn("TipoSoggInc2", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoSoggInc2)
            dcCodComResInc2 = New System.Data.DataColumn("CodComResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComResInc2.MaxLength = 4
            Me.Columns.Add(dcCodComResInc2)
            dcComResInc2 = New System.Data.DataColumn("ComResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComResInc2.MaxLength = 28
            Me.Columns.Add(dcComResInc2)
            dcProResInc2 = New System.Data.DataColumn("ProResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProResInc2.MaxLength = 2
            Me.Columns.Add(dcProResInc2)
            dcIndResInc2 = New System.Data.DataColumn("IndResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIndResInc2.MaxLength = 30
            Me.Columns.Add(dcIndResInc2)
            dcCapResInc2 = New System.Data.DataColumn("CapResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCapResInc2.MaxLength = 5
            Me.Columns.Add(dcCapResInc2)
            dcTelefonoInc2 = New System.Data.DataColumn("TelefonoInc2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTelefonoInc2.MaxLength = 14
            Me.Columns.Add(dcTelefonoInc2)
            dcCodAnaInc3 = New System.Data.DataColumn("CodAnaInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodAnaInc3.MaxLength = 12
            Me.Columns.Add(dcCodAnaInc3)
            dcDatVarCarInc3 = New System.Data.DataColumn("DatVarCarInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarCarInc3.MaxLength = 8
            Me.Columns.Add(dcDatVarCarInc3)
            dcOraVarCarInc3 = New System.Data.DataColumn("OraVarCarInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarCarInc3.MaxLength = 6
            Me.Columns.Add(dcOraVarCarInc3)
            dcDatVarAnaInc3 = New System.Data.DataColumn("DatVarAnaInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarAnaInc3.MaxLength = 8
            Me.Columns.Add(dcDatVarAnaInc3)
            dcOraVarAnaInc3 = New System.Data.DataColumn("OraVarAnaInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarAnaInc3.MaxLength = 6
            Me.Columns.Add(dcOraVarAnaInc3)
            dcCodFisInc3 = New System.Data.DataColumn("CodFisInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisInc3.MaxLength = 16
            Me.Columns.Add(dcCodFisInc3)
            dcCognomeInc3 = New System.Data.DataColumn("CognomeInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCognomeInc3.MaxLength = 38
            Me.Columns.Add(dcCognomeInc3)
            dcNomeInc3 = New System.Data.DataColumn("NomeInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNomeInc3.MaxLength = 20
            Me.Columns.Add(dcNomeInc3)
            dcSessoInc3 = New System.Data.DataColumn("SessoInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSessoInc3.MaxLength = 1
            Me.Columns.Add(dcSessoInc3)
            dcDatNasInc3 = New System.Data.DataColumn("DatNasInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatNasInc3.MaxLength = 8
            Me.Columns.Add(dcDatNasInc3)
            dcCodComNasInc3 = New System.Data.DataColumn("CodComNasInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComNasInc3.MaxLength = 4
            Me.Columns.Add(dcCodComNasInc3)
            dcComNasInc3 = New System.Data.DataColumn("ComNasInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComNasInc3.MaxLength = 28
            Me.Columns.Add(dcComNasInc3)
            dcProNasInc3 = New System.Data.DataColumn("ProNasInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProNasInc3.MaxLength = 2
            Me.Columns.Add(dcProNasInc3)
            dcTipoSoggInc3 = New System.Data.DataColumn("TipoSoggInc3", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoSoggInc3)
            dcCodComResInc3 = New System.Data.DataColumn("CodComResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComResInc3.MaxLength = 4
            Me.Columns.Add(dcCodComResInc3)
            dcComResInc3 = New System.Data.DataColumn("ComResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComResInc3.MaxLength = 28
            Me.Columns.Add(dcComResInc3)
            dcProResInc3 = New System.Data.DataColumn("ProResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProResInc3.MaxLength = 2
            Me.Columns.Add(dcProResInc3)
            dcIndResInc3 = New System.Data.DataColumn("IndResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIndResInc3.MaxLength = 30
            Me.Columns.Add(dcIndResInc3)
            dcCapResInc3 = New System.Data.DataColumn("CapResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCapResInc3.MaxLength = 5
            Me.Columns.Add(dcCapResInc3)
            dcTelefonoInc3 = New System.Data.DataColumn("TelefonoInc3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTelefonoInc3.MaxLength = 14
            Me.Columns.Add(dcTelefonoInc3)
            dcCodAnaInc4 = New System.Data.DataColumn("CodAnaInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodAnaInc4.MaxLength = 12
            Me.Columns.Add(dcCodAnaInc4)
            dcDatVarCarInc4 = New System.Data.DataColumn("DatVarCarInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarCarInc4.MaxLength = 8
            Me.Columns.Add(dcDatVarCarInc4)
            dcOraVarCarInc4 = New System.Data.DataColumn("OraVarCarInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarCarInc4.MaxLength = 6
            Me.Columns.Add(dcOraVarCarInc4)
            dcDatVarAnaInc4 = New System.Data.DataColumn("DatVarAnaInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarAnaInc4.MaxLength = 8
            Me.Columns.Add(dcDatVarAnaInc4)
            dcOraVarAnaInc4 = New System.Data.DataColumn("OraVarAnaInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarAnaInc4.MaxLength = 6
            Me.Columns.Add(dcOraVarAnaInc4)
            dcCodFisInc4 = New System.Data.DataColumn("CodFisInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisInc4.MaxLength = 16
            Me.Columns.Add(dcCodFisInc4)
            dcCognomeInc4 = New System.Data.DataColumn("CognomeInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCognomeInc4.MaxLength = 38
            Me.Columns.Add(dcCognomeInc4)
            dcNomeInc4 = New System.Data.DataColumn("NomeInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNomeInc4.MaxLength = 20
            Me.Columns.Add(dcNomeInc4)
            dcSessoInc4 = New System.Data.DataColumn("SessoInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSessoInc4.MaxLength = 1
            Me.Columns.Add(dcSessoInc4)
            dcDatNasInc4 = New System.Data.DataColumn("DatNasInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatNasInc4.MaxLength = 8
            Me.Columns.Add(dcDatNasInc4)
            dcCodComNasInc4 = New System.Data.DataColumn("CodComNasInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComNasInc4.MaxLength = 4
            Me.Columns.Add(dcCodComNasInc4)
            dcComNasInc4 = New System.Data.DataColumn("ComNasInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComNasInc4.MaxLength = 28
            Me.Columns.Add(dcComNasInc4)
            dcProNasInc4 = New System.Data.DataColumn("ProNasInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProNasInc4.MaxLength = 2
            Me.Columns.Add(dcProNasInc4)
            dcTipoSoggInc4 = New System.Data.DataColumn("TipoSoggInc4", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoSoggInc4)
            dcCodComResInc4 = New System.Data.DataColumn("CodComResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComResInc4.MaxLength = 4
            Me.Columns.Add(dcCodComResInc4)
            dcComResInc4 = New System.Data.DataColumn("ComResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComResInc4.MaxLength = 28
            Me.Columns.Add(dcComResInc4)
            dcProResInc4 = New System.Data.DataColumn("ProResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProResInc4.MaxLength = 2
            Me.Columns.Add(dcProResInc4)
            dcIndResInc4 = New System.Data.DataColumn("IndResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIndResInc4.MaxLength = 30
            Me.Columns.Add(dcIndResInc4)
            dcCapResInc4 = New System.Data.DataColumn("CapResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCapResInc4.MaxLength = 5
            Me.Columns.Add(dcCapResInc4)
            dcTelefonoInc4 = New System.Data.DataColumn("TelefonoInc4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTelefonoInc4.MaxLength = 14
            Me.Columns.Add(dcTelefonoInc4)
            ' CodAnaInc5 opens the last of the blocks; the table has no sixth set, so a row can
            ' hold at most five of them. A further block would mean twenty more columns created
            ' here. That would push the position of every later column, from ScaForn_IRAP to
            ' Sys_Identity, back by 20.
            dcCodAnaInc5 = New System.Data.DataColumn("CodAnaInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodAnaInc5.MaxLength = 12
            Me.Columns.Add(dcCodAnaInc5)
            dcDatVarCarInc5 = New System.Data.DataColumn("DatVarCarInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarCarInc5.MaxLength = 8
            Me.Columns.Add(dcDatVarCarInc5)
            dcOraVarCarInc5 = New System.Data.DataColumn("OraVarCarInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarCarInc5.MaxLength = 6
            Me.Columns.Add(dcOraVarCarInc5)
            dcDatVarAnaInc5 = New System.Data.DataColumn("DatVarAnaInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarAnaInc5.MaxLength = 8
            Me.Columns.Add(dcDatVarAnaInc5)
            dcOraVarAnaInc5 = New System.Data.DataColumn("OraVarAnaInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarAnaInc5.MaxLength = 6
            Me.Columns.Add(dcOraVarAnaInc5)
            dcCodFisInc5 = New System.Data.DataColumn("CodFisInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisInc5.MaxLength = 16
            Me.Columns.Add(dcCodFisInc5)
            dcCognomeInc5 = New System.Data.DataColumn("CognomeInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCognomeInc5.MaxLength = 38
            Me.Columns.Add(dcCognomeInc5)
            dcNomeInc5 = New System.Data.DataColumn("NomeInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNomeInc5.MaxLength = 20
            Me.Columns.Add(dcNomeInc5)
            dcSessoInc5 = New System.Data.DataColumn("SessoInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSessoInc5.MaxLength = 1
            Me.Columns.Add(dcSessoInc5)
            dcDatNasInc5 = New System.Data.DataColumn("DatNasInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatNasInc5.MaxLength = 8
            Me.Columns.Add(dcDatNasInc5)
            dcCodComNasInc5 = New System.Data.DataColumn("CodComNasInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComNasInc5.MaxLength = 4
            Me.Columns.Add(dcCodComNasInc5)
            dcComNasInc5 = New System.Data.DataColumn("ComNasInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComNasInc5.MaxLength = 28
            Me.Columns.Add(dcComNasInc5)
            dcProNasInc5 = New System.Data.DataColumn("ProNasInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProNasInc5.MaxLength = 2
            Me.Columns.Add(dcProNasInc5)
            dcTipoSoggInc5 = New System.Data.DataColumn("TipoSoggInc5", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoSoggInc5)
            dcCodComResInc5 = New System.Data.DataColumn("CodComResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodComResInc5.MaxLength = 4
            Me.Columns.Add(dcCodComResInc5)
            dcComResInc5 = New System.Data.DataColumn("ComResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComResInc5.MaxLength = 28
            Me.Columns.Add(dcComResInc5)
            dcProResInc5 = New System.Data.DataColumn("ProResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProResInc5.MaxLength = 2
            Me.Columns.Add(dcProResInc5)
            dcIndResInc5 = New System.Data.DataColumn("IndResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIndResInc5.MaxLength = 30
            Me.Columns.Add(dcIndResInc5)
            dcCapResInc5 = New System.Data.DataColumn("CapResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCapResInc5.MaxLength = 5
            Me.Columns.Add(dcCapResInc5)
            dcTelefonoInc5 = New System.Data.DataColumn("TelefonoInc5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTelefonoInc5.MaxLength = 14
            Me.Columns.Add(dcTelefonoInc5)
            ' ScaForn_IRAP is created here, far from KEYCAF_IRAP and PrgForn_IRAP, and without
            ' their "PK" flag. It keeps the 1-character limit of ScaForn and ScaForn_CNM, so
            ' values can be copied among the three.
            dcScaForn_IRAP = New System.Data.DataColumn("ScaForn_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcScaForn_IRAP.MaxLength = 1
            Me.Columns.Add(dcScaForn_IRAP)
            ' DatIniProc_IRAP and DatFinProc_IRAP are 8-character text columns with only a length
            ' check, and NoTerm_IRAP after them holds a single character. The table does not
            ' relate these columns to IniPer or FinPer, and it does not check their order.
            dcDatIniProc_IRAP = New System.Data.DataColumn("DatIniProc_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatIniProc_IRAP.MaxLength = 8
            Me.Columns.Add(dcDatIniProc_IRAP)
            dcDatFinProc_IRAP = New System.Data.DataColumn("DatFinProc_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatFinProc_IRAP.MaxLength = 8
            Me.Columns.Add(dcDatFinProc_IRAP)
            dcNoTerm_IRAP = New System.Data.DataColumn("NoTerm_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNoTerm_IRAP.MaxLength = 1
            Me.Columns.Add(dcNoTerm_IRAP)
            ' Each MailInviata… flag is bridator own one-character column. Sending one kind of mail
            ' sets only that column; nothing in this table updates the others.
            dcMailInviataIrap = New System.Data.DataColumn("MailInviataIrap", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInviataIrap.MaxLength = 1
            Me.Columns.Add(dcMailInviataIrap)
            dcMailImpTelIrap = New System.Data.DataColumn("MailImpTelIrap", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailImpTelIrap.MaxLength = 1
            Me.Columns.Add(dcMailImpTelIrap)
            dcMailInviataRiepSC = New System.Data.DataColumn("MailInviataRiepSC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInviataRiepSC.MaxLength = 1
            Me.Columns.Add(dcMailInviataRiepSC)
            dcMailInviataRiepENC = New System.Data.DataColumn("MailInviataRiepENC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInviataRiepENC.MaxLength = 1
            Me.Columns.Add(dcMailInviataRiepENC)
            dcMailInviataRiepCNM = New System.Data.DataColumn("MailInviataRiepCNM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInviataRiepCNM.MaxLength = 1
            Me.Columns.Add(dcMailInviataRiepCNM)
            dcMailInviataVerSC = New System.Data.DataColumn("MailInviataVerSC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInviataVerSC.MaxLength = 1
            Me.Columns.Add(dcMailInviataVerSC)
            dcMailInviataVerENC = New System.Data.DataColumn("MailInviataVerENC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInviataVerENC.MaxLength = 1
            Me.Columns.Add(dcMailInviataVerENC)
            ' Regione allows 25 characters and is created between MailInviataVerENC and
            ' MailInviataSaldoIAcc. Code that picks the mail columns by a run of positions would
            ' include it, so selecting them by name is needed to leave it out.
            dcRegione = New System.Data.DataColumn("Regione", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRegione.MaxLength = 25
            Me.Columns.Add(dcRegione)
            dcMailInviataSaldoIAcc = New System.Data.DataColumn("MailInviataSaldoIAcc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInviataSaldoIAcc.MaxLength = 1
            Me.Columns.Add(dcMailInviataSaldoIAcc)
            dcMailInviataIIAcc = New System.Data.DataColumn("MailInviataIIAcc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInviataIIAcc.MaxLength = 1
            Me.Columns.Add(dcMailInviataIIAcc)
            dcMailInviataCirc = New System.Data.DataColumn("MailInviataCirc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInviataCirc.MaxLength = 1
            Me.Columns.Add(dcMailInviataCirc)
            dcMailInviataVers = New System.Data.DataColumn("MailInviataVers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInviataVers.MaxLength = 1
            Me.Columns.Add(dcMailInviataVers)
            dcMailInvVersamenti = New System.Data.DataColumn("MailInvVersamenti", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMailInvVersamenti.MaxLength = 1
            Me.Columns.Add(dcMailInvVersamenti)
            dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(String), Nothing, System.Data.MappingType.Element)
            dcForzaDati.MaxLength = 1
            Me.Columns.Add(dcForzaDati)
            ' StpDatCarR, VariazioneCodFis and StatoPost are Int16, while ForzaDati before them
            ' and CollImmobiliDis between them are one-character strings. Each must be read with
            ' the conversion for its own type after an IsNull check.
            dcStpDatCarR = New System.Data.DataColumn("StpDatCarR", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStpDatCarR)
            dcCollImmobiliDis = New System.Data.DataColumn("CollImmobiliDis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCollImmobiliDis.MaxLength = 1
            Me.Columns.Add(dcCollImmobiliDis)
            dcVariazioneCodFis = New System.Data.DataColumn("VariazioneCodFis", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVariazioneCodFis)
            dcStatoPost = New System.Data.DataColumn("StatoPost", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoPost)
            ' The S_Old… columns are one-character flags, one column per letter or suffix. S_OldI
            ' and S_OldI_2, for example, are two unrelated columns, and each must be read and
            ' written on bridator own.
            dcS_OldIC = New System.Data.DataColumn("S_OldIC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldIC.MaxLength = 1
            Me.Columns.Add(dcS_OldIC)
            dcS_OldF = New System.Data.DataColumn("S_OldF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldF.MaxLength = 1
            Me.Columns.Add(dcS_OldF)
            dcS_OldI = New System.Data.DataColumn("S_OldI", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldI.MaxLength = 1
            Me.Columns.Add(dcS_OldI)
            dcS_OldK = New System.Data.DataColumn("S_OldK", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldK.MaxLength = 1
            Me.Columns.Add(dcS_OldK)
            dcS_OldM = New System.Data.DataColumn("S_OldM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldM.MaxLength = 1
            Me.Columns.Add(dcS_OldM)
            dcS_OldN = New System.Data.DataColumn("S_OldN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldN.MaxLength = 1
            Me.Columns.Add(dcS_OldN)
            dcS_OldPN = New System.Data.DataColumn("S_OldPN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldPN.MaxLength = 1
            Me.Columns.Add(dcS_OldPN)
            dcS_OldX = New System.Data.DataColumn("S_OldX", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldX.MaxLength = 1
            Me.Columns.Add(dcS_OldX)
            dcS_OldO = New System.Data.DataColumn("S_OldO", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldO.MaxLength = 1
            Me.Columns.Add(dcS_OldO)
            dcS_OldQ = New System.Data.DataColumn("S_OldQ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldQ.MaxLength = 1
            Me.Columns.Add(dcS_OldQ)
            dcS_OldU = New System.Data.DataColumn("S_OldU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldU.MaxLength = 1
            Me.Columns.Add(dcS_OldU)
            dcS_OldComp = New System.Data.DataColumn("S_OldComp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldComp.MaxLength = 1
            Me.Columns.Add(dcS_OldComp)
            dcS_OldV = New System.Data.DataColumn("S_OldV", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldV.MaxLength = 1
            Me.Columns.Add(dcS_OldV)
            dcS_OldZ = New System.Data.DataColumn("S_OldZ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldZ.MaxLength = 1
            Me.Columns.Add(dcS_OldZ)
            dcS_OldTer = New System.Data.DataColumn("S_OldTer", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldTer.MaxLength = 1
            Me.Columns.Add(dcS_OldTer)
            dcS_OldFab = New System.Data.DataColumn("S_OldFab", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldFab.MaxLength = 1
            Me.Columns.Add(dcS_OldFab)
            dcS_OldAC = New System.Data.DataColumn("S_OldAC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldAC.MaxLength = 1
            Me.Columns.Add(dcS_OldAC)
            dcS_OldFC = New System.Data.DataColumn("S_OldFC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldFC.MaxLength = 1
            Me.Columns.Add(dcS_OldFC)
            dcS_OldEC = New System.Data.DataColumn("S_OldEC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldEC.MaxLength = 1
            Me.Columns.Add(dcS_OldEC)
            dcS_OldTN = New System.Data.DataColumn("S_OldTN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldTN.MaxLength = 1
            Me.Columns.Add(dcS_OldTN)
            dcS_OldGN = New System.Data.DataColumn("S_OldGN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldGN.MaxLength = 1
            Me.Columns.Add(dcS_OldGN)
            dcS_OldGC = New System.Data.DataColumn("S_OldGC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldGC.MaxLength = 1
            Me.Columns.Add(dcS_OldGC)
            dcS_OldRJ = New System.Data.DataColumn("S_OldRJ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldRJ.MaxLength = 1
            Me.Columns.Add(dcS_OldRJ)
            dcS_OldCE = New System.Data.DataColumn("S_OldCE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldCE.MaxLength = 1
            Me.Columns.Add(dcS_OldCE)
            dcS_OldNI = New System.Data.DataColumn("S_OldNI", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldNI.MaxLength = 1
            Me.Columns.Add(dcS_OldNI)
            dcS_OldOS = New System.Data.DataColumn("S_OldOS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldOS.MaxLength = 1
            Me.Columns.Add(dcS_OldOS)
            dcS_OldS = New System.Data.DataColumn("S_OldS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldS.MaxLength = 1
            Me.Columns.Add(dcS_OldS)
            dcS_OldSocNoOp = New System.Data.DataColumn("S_OldSocNoOp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldSocNoOp.MaxLength = 1
            Me.Columns.Add(dcS_OldSocNoOp)
            ' The M_Old… group has fourteen one-character columns, M_OldNF through M_OldCS, all
            ' created in one unbroken run. The S_Old… and E_Old… groups are different: each
            ' continues in later runs further down the method.
            dcM_OldNF = New System.Data.DataColumn("M_OldNF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcM_OldNF.MaxLength = 1
            Me.Columns.Add(dcM_OldNF)
            dcM_OldNX = New System.Data.DataColumn("M_OldNX", GetType(String), Nothing, System.Data.MappingType.Element)
            dcM_OldNX.MaxLength = 1
            Me.Columns.Add(dcM_OldNX)
            dcM_OldNR = New System.Data.DataColumn("M_OldNR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcM_OldNR.MaxLength = 1
            Me.Columns.Add(dcM_OldNR)
            dcM_OldNE = New System.Data.DataColumn("M_OldNE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcM_OldNE.MaxLength = 1
            Me.Columns.Add(dcM_OldNE)
            dcM_OldNC = New System.Data.DataColumn("M_OldNC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcM_OldNC.MaxLength = 1
            Me.Columns.Add(dcM_OldNC)
            dcM_OldMF = New System.Data.DataColumn("M_OldMF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcM_OldMF.MaxLength = 1
            Me.Columns.Add(dcM_OldMF)
            dcM_OldMX = New System.Data.DataColumn("M_OldMX", GetType(String), Nothing, System.Data.MappingType.Element)
            dcM_OldMX.MaxLength = 1
            Me.Columns.Add(dcM_OldMX)
            dcM_OldMR = New System.Data.DataColumn("M_OldMR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcM_OldMR.MaxLength = 1
            Me.Columns.Add(dcM_OldMR)
            dcM_OldME = New System.Data.DataColumn("M_OldME", GetType(String), Nothing, System.Data.MappingType.Element)
            dcM_OldME.MaxLength = 1
            Me.Columns.Add(dcM_OldME)
            dcM_OldMC = New System.Data.DataColumn("M_OldMC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcM_OldMC.MaxLength = 1
            Me.Columns.Add(dcM_OldMC)
            dcM_OldCC = New System.Data.DataColumn("M_OldCC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcM_OldCC.MaxLength = 1
            Me.Columns.Add(dcM_OldCC)
            dcM_OldCN = New System.Data.DataColumn("M_OldCN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcM_OldCN.MaxLength = 1
            Me.Columns.Add(dcM_OldCN)
            dcM_OldCK = New System.Data.DataColumn("M_OldCK", GetType(String), Nothing, System.Data.MappingType.Element)
            dcM_OldCK.MaxLength = 1
            Me.Columns.Add(dcM_OldCK)
            dcM_OldCS = New System.Data.DataColumn("M_OldCS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcM_OldCS.MaxLength = 1
            Me.Columns.Add(dcM_OldCS)
            ' The E_Old… flags repeat many of the S_Old… suffixes, such as AC, FC, EC, CE and
            ' Comp. Each prefix has bridator own column, so setting S_OldAC leaves E_OldAC unchanged.
            dcE_OldIE = New System.Data.DataColumn("E_OldIE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldIE.MaxLength = 1
            Me.Columns.Add(dcE_OldIE)
            dcE_OldA = New System.Data.DataColumn("E_OldA", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldA.MaxLength = 1
            Me.Columns.Add(dcE_OldA)
            dcE_OldB = New System.Data.DataColumn("E_OldB", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldB.MaxLength = 1
            Me.Columns.Add(dcE_OldB)
            dcE_OldC = New System.Data.DataColumn("E_OldC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldC.MaxLength = 1
            Me.Columns.Add(dcE_OldC)
            dcE_OldD = New System.Data.DataColumn("E_OldD", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldD.MaxLength = 1
            Me.Columns.Add(dcE_OldD)
            dcE_OldE = New System.Data.DataColumn("E_OldE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldE.MaxLength = 1
            Me.Columns.Add(dcE_OldE)
            dcE_OldF = New System.Data.DataColumn("E_OldF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldF.MaxLength = 1
            Me.Columns.Add(dcE_OldF)
            dcE_OldG = New System.Data.DataColumn("E_OldG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldG.MaxLength = 1
            Me.Columns.Add(dcE_OldG)
            dcE_OldH = New System.Data.DataColumn("E_OldH", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldH.MaxLength = 1
            Me.Columns.Add(dcE_OldH)
            dcE_OldI = New System.Data.DataColumn("E_OldI", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldI.MaxLength = 1
            Me.Columns.Add(dcE_OldI)
            dcE_OldK = New System.Data.DataColumn("E_OldK", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldK.MaxLength = 1
            Me.Columns.Add(dcE_OldK)
            dcE_OldL = New System.Data.DataColumn("E_OldL", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldL.MaxLength = 1
            Me.Columns.Add(dcE_OldL)
            dcE_OldM = New System.Data.DataColumn("E_OldM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldM.MaxLength = 1
            Me.Columns.Add(dcE_OldM)
            dcE_OldN = New System.Data.DataColumn("E_OldN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldN.MaxLength = 1
            Me.Columns.Add(dcE_OldN)
            dcE_OldPN = New System.Data.DataColumn("E_OldPN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldPN.MaxLength = 1
            Me.Columns.Add(dcE_OldPN)
            dcE_OldX = New System.Data.DataColumn("E_OldX", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldX.MaxLength = 1
            Me.Columns.Add(dcE_OldX)
            dcE_OldO = New System.Data.DataColumn("E_OldO", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldO.MaxLength = 1
            Me.Columns.Add(dcE_OldO)
            dcE_OldQ = New System.Data.DataColumn("E_OldQ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldQ.MaxLength = 1
            Me.Columns.Add(dcE_OldQ)
            dcE_OldZ = New System.Data.DataColumn("E_OldZ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldZ.MaxLength = 1
            Me.Columns.Add(dcE_OldZ)
            dcE_OldProOneri = New System.Data.DataColumn("E_OldProOneri", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldProOneri.MaxLength = 1
            Me.Columns.Add(dcE_OldProOneri)
            dcE_OldT = New System.Data.DataColumn("E_OldT", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldT.MaxLength = 1
            Me.Columns.Add(dcE_OldT)
            dcE_OldU = New System.Data.DataColumn("E_OldU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldU.MaxLength = 1
            Me.Columns.Add(dcE_OldU)
            dcE_OldW = New System.Data.DataColumn("E_OldW", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldW.MaxLength = 1
            Me.Columns.Add(dcE_OldW)
            dcE_OldAC = New System.Data.DataColumn("E_OldAC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldAC.MaxLength = 1
            Me.Columns.Add(dcE_OldAC)
            dcE_OldFC = New System.Data.DataColumn("E_OldFC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldFC.MaxLength = 1
            Me.Columns.Add(dcE_OldFC)
            dcE_OldEC = New System.Data.DataColumn("E_OldEC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldEC.MaxLength = 1
            Me.Columns.Add(dcE_OldEC)
            dcE_OldCE = New System.Data.DataColumn("E_OldCE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldCE.MaxLength = 1
            Me.Columns.Add(dcE_OldCE)
            dcE_OldComp = New System.Data.DataColumn("E_OldComp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldComp.MaxLength = 1
            Me.Columns.Add(dcE_OldComp)
            dcE_OldSocNoOp = New System.Data.DataColumn("E_OldSocNoOp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldSocNoOp.MaxLength = 1
            Me.Columns.Add(dcE_OldSocNoOp)
            ' CodFisInt, CognomeInt, NomeInt, FirmaInt and TitoloInt form a five-column group with
            ' limits of 16, 60, 20, Int16 and 8. The group is repeated with _CNM and _IRAP
            ' suffixes, and each copy keeps the same order, types and limits.
            dcCodFisInt = New System.Data.DataColumn("CodFisInt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisInt.MaxLength = 16
            Me.Columns.Add(dcCodFisInt)
            dcCognomeInt = New System.Data.DataColumn("CognomeInt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCognomeInt.MaxLength = 60
            Me.Columns.Add(dcCognomeInt)
            dcNomeInt = New System.Data.DataColumn("NomeInt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNomeInt.MaxLength = 20
            Me.Columns.Add(dcNomeInt)
            dcFirmaInt = New System.Data.DataColumn("FirmaInt", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFirmaInt)
            dcTitoloInt = New System.Data.DataColumn("TitoloInt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTitoloInt.MaxLength = 8
            Me.Columns.Add(dcTitoloInt)
            ' CNM copy of the intermediary block. Bridator lengths must match the …Int columns above
            ' for copies between them to succeed.
            dcCodFisInt_CNM = New System.Data.DataColumn("CodFisInt_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisInt_CNM.MaxLength = 16
            Me.Columns.Add(dcCodFisInt_CNM)
            dcCognomeInt_CNM = New System.Data.DataColumn("CognomeInt_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCognomeInt_CNM.MaxLength = 60
            Me.Columns.Add(dcCognomeInt_CNM)
            dcNomeInt_CNM = New System.Data.DataColumn("NomeInt_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNomeInt_CNM.MaxLength = 20
            Me.Columns.Add(dcNomeInt_CNM)
            dcFirmaInt_CNM = New System.Data.DataColumn("FirmaInt_CNM", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFirmaInt_CNM)
            dcTitoloInt_CNM = New System.Data.DataColumn("TitoloInt_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTitoloInt_CNM.MaxLength = 8
            Me.Columns.Add(dcTitoloInt_CNM)
            ' The _IRAP copy completes three independent sets of the same five columns. Writing
            ' one set leaves the other two unchanged, and FirmaInt_IRAP, like FirmaInt and
            ' FirmaInt_CNM, is Int16 and starts as DBNull.
            dcCodFisInt_IRAP = New System.Data.DataColumn("CodFisInt_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisInt_IRAP.MaxLength = 16
            Me.Columns.Add(dcCodFisInt_IRAP)
            dcCognomeInt_IRAP = New System.Data.DataColumn("CognomeInt_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCognomeInt_IRAP.MaxLength = 60
            Me.Columns.Add(dcCognomeInt_IRAP)
            dcNomeInt_IRAP = New System.Data.DataColumn("NomeInt_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNomeInt_IRAP.MaxLength = 20
            Me.Columns.Add(dcNomeInt_IRAP)
            dcFirmaInt_IRAP = New System.Data.DataColumn("FirmaInt_IRAP", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFirmaInt_IRAP)
            dcTitoloInt_IRAP = New System.Data.DataColumn("TitoloInt_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTitoloInt_IRAP.MaxLength = 8
            Me.Columns.Add(dcTitoloInt_IRAP)
            ' E_OldTR and E_OldAcconti, followed by S_OldTR and S_OldAcconti, are created after
            ' the …Int groups, apart from the earlier E_Old… and S_Old… runs. Positions follow
            ' creation order, so a loop over the first S_Old… run stops before these columns. Code
            ' that must visit every S_Old… or E_Old… column has to select them by name prefix.
            dcE_OldTR = New System.Data.DataColumn("E_OldTR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldTR.MaxLength = 1
            Me.Columns.Add(dcE_OldTR)
            dcE_OldAcconti = New System.Data.DataColumn("E_OldAcconti", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldAcconti.MaxLength = 1
            Me.Columns.Add(dcE_OldAcconti)
            dcS_OldTR = New System.Data.DataColumn("S_OldTR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldTR.MaxLength = 1
            Me.Columns.Add(dcS_OldTR)
            dcS_OldAcconti = New System.Data.DataColumn("S_OldAcconti", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldAcconti.MaxLength = 1
            Me.Columns.Add(dcS_OldAcconti)
            dcModVersEP = New System.Data.DataColumn("ModVersEP", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcModVersEP)
            ' VarLeg and VarFis allow 6 characters each. Nothing in the table updates them when a
            ' …Leg or …Fis column changes; they are written only by whoever assigns them directly.
            dcVarLeg = New System.Data.DataColumn("VarLeg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarLeg.MaxLength = 6
            Me.Columns.Add(dcVarLeg)
            dcVarFis = New System.Data.DataColumn("VarFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVarFis.MaxLength = 6
            Me.Columns.Add(dcVarFis)
            dcS_OldI_2 = New System.Data.DataColumn("S_OldI_2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldI_2.MaxLength = 1
            Me.Columns.Add(dcS_OldI_2)
            dcS_OldO_2 = New System.Data.DataColumn("S_OldO_2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldO_2.MaxLength = 1
            Me.Columns.Add(dcS_OldO_2)
            dcS_OldV_2 = New System.Data.DataColumn("S_OldV_2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldV_2.MaxLength = 1
            Me.Columns.Add(dcS_OldV_2)
            dcS_OldOP = New System.Data.DataColumn("S_OldOP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldOP.MaxLength = 1
            Me.Columns.Add(dcS_OldOP)
            dcS_OldH = New System.Data.DataColumn("S_OldH", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldH.MaxLength = 1
            Me.Columns.Add(dcS_OldH)
            dcS_OldL = New System.Data.DataColumn("S_OldL", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldL.MaxLength = 1
            Me.Columns.Add(dcS_OldL)
            dcS_OldT = New System.Data.DataColumn("S_OldT", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldT.MaxLength = 1
            Me.Columns.Add(dcS_OldT)
            dcS_OldRS = New System.Data.DataColumn("S_OldRS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldRS.MaxLength = 1
            Me.Columns.Add(dcS_OldRS)
            dcS_OldVO = New System.Data.DataColumn("S_OldVO", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldVO.MaxLength = 1
            Me.Columns.Add(dcS_OldVO)
            dcS_OldDI = New System.Data.DataColumn("S_OldDI", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldDI.MaxLength = 1
            Me.Columns.Add(dcS_OldDI)
            ' AddIRES and ImpresaSociale are one-character strings placed between two S_Old… runs.
            ' A selection by the S_Old prefix skips them, while a range of positions from S_OldI_2
            ' to S_OldDirCam would include them.
            dcAddIRES = New System.Data.DataColumn("AddIRES", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAddIRES.MaxLength = 1
            Me.Columns.Add(dcAddIRES)
            dcImpresaSociale = New System.Data.DataColumn("ImpresaSociale", GetType(String), Nothing, System.Data.MappingType.Element)
            dcImpresaSociale.MaxLength = 1
            Me.Columns.Add(dcImpresaSociale)
            dcS_OldDirCam = New System.Data.DataColumn("S_OldDirCam", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_OldDirCam.MaxLength = 1
            Me.Columns.Add(dcS_OldDirCam)
            dcE_OldDirCam = New System.Data.DataColumn("E_OldDirCam", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldDirCam.MaxLength = 1
            Me.Columns.Add(dcE_OldDirCam)
            dcE_OldOP = New System.Data.DataColumn("E_OldOP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldOP.MaxLength = 1
            Me.Columns.Add(dcE_OldOP)
            dcE_OldDI = New System.Data.DataColumn("E_OldDI", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldDI.MaxLength = 1
            Me.Columns.Add(dcE_OldDI)
            dcE_OldVO = New System.Data.DataColumn("E_OldVO", GetType(String), Nothing, System.Data.MappingType.Element)
            dcE_OldVO.MaxLength = 1
            Me.Columns.Add(dcE_OldVO)
            dcCodCafCassFisc = New System.Data.DataColumn("CodCafCassFisc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCafCassFisc.MaxLength = 3
            Me.Columns.Add(dcCodCafCassFisc)
            dcStatoOTPImpTelRedd = New System.Data.DataColumn("StatoOTPImpTelRedd", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoOTPImpTelRedd)
            dcStatoOTPImpTelIrap = New System.Data.DataColumn("StatoOTPImpTelIrap", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoOTPImpTelIrap)
            dcStatoOTPImpTelCNM = New System.Data.DataColumn("StatoOTPImpTelCNM", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoOTPImpTelCNM)
            ' Sys_NumArc is the second column of the table key. Adding the constraint with
            ' isPrimaryKey = True sets bridator AllowDBNull to False, so a row added without Sys_NumArc
            ' throws a NoNullAllowedException even though no line here sets that flag.
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            ' With a limit of 3, Sys_NumArc can hold at most 3 characters, and KeyDic at most 4,
            ' so the longest key pairs a 4-character KeyDic with a 3-character Sys_NumArc. A
            ' 4-character Sys_NumArc is rejected on assignment, before any uniqueness check runs.
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is the only Int32 column; every other numeric column in the table is
            ' Int16. It is not part of the table key, so two rows can differ in Sys_Identity and
            ' still collide on KeyDic and Sys_NumArc.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull is False, but AutoIncrement fills the value when NewRow creates a row,
            ' so a caller does not need to set it. Assigning DBNull to it explicitly throws.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            ' Seed 1 and step 1 give 1, 2 and 3 to the first three rows created with NewRow. A row
            ' that is created but never added still uses up its number. If three rows are created
            ' and only the first and third are added, the table holds 1 and 3.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' The constraint named Uqc760_001 makes KeyDic and Sys_NumArc, in that order, the
            ' table's PrimaryKey. Rows.Find therefore takes a two-element array in the same order,
            ' such as New Object() {"AB12", "001"}. While constraints are enforced, adding a
            ' second row with "AB12" and "001" throws a ConstraintException, whereas "AB12" with
            ' "002" is accepted. Whether "ab12" and "AB12" count as the same key follows the
            ' table's CaseSensitive setting. A second constraint with this name in the collection
            ' throws a DuplicateNameException.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_001", New System.Data.DataColumn() {dcKeyDic, dcSys_NumArc}, True))
        End Sub
#End Region

    End Class
End Class
