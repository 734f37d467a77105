Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760Prec
       Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


       Partial Public Class _760_001DataTable
           Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
           Implements System.Collections.IEnumerable

           ''' <summary>
           ''' Builds every column and the single key of this table in one pass. Columns are
           ''' appended, so their ordinals follow the order below: FLAG is ordinal 0 and
           ''' Sys_Identity, added last, has the highest ordinal. Any access by position depends on
           ''' that order, and inserting or moving a column shifts every later ordinal. Running
           ''' this twice on the same table tries to add names that already exist, and the column
           ''' collection throws DuplicateNameException, so it runs once per table instance. Apart
           ''' from Sys_Identity no column sets AllowDBNull, so a fresh row holds DBNull everywhere
           ''' until a value is assigned. The two key columns lose that freedom only when the
           ''' constraint at the end is added.
           ''' </summary>
           Private Sub InitClass()
               ' Every column is mapped as an XML element, so WriteXml writes each value as a
               ' child element named after the column and ReadXml matches elements by that name.
               ' Renaming a column here changes the XML layout this table reads and writes.
               dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
               ' MaxLength is checked on assignment. A longer string is rejected with
               ' ArgumentException rather than cut, so "AB" cannot be stored in this
               ' one-character column while "A" or an empty string can. The same rule holds for
               ' every String column with a limit below. Short columns carry no length, only the
               ' numeric range -32768 to 32767.
               dcFLAG.MaxLength = 1
               ' Until this Add, dcFLAG is a free-standing column that belongs to no table. Adding
               ' it ties it to this table and gives it its position. A DataColumn can sit in one
               ' table at a time, so passing dcFLAG to another table's Columns.Add while it is
               ' here raises ArgumentException. Every column below follows the same steps: build
               ' it, set its limits, then add it.
               MyBase.Columns.Add(dcFLAG)
               ' The third constructor argument is the column expression. Passing Nothing makes
               ' DatVar an ordinary stored column, not a computed one, so its value comes from
               ' assignment, loading or merging. Every column in this method passes Nothing there.
               ' No column derives its value from others, and none is made read-only by an
               ' expression.
               dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
               ' DatVar allows 6 characters while DatVarCarR, DatVarAnaR, DatAppBil and the other
               ' Dat columns allow 8. A full 8-character value taken from one of those fails the
               ' length check here.
               dcDatVar.MaxLength = 6
               ' DatVar is added right after FLAG, so it sits one position past FLAG and OraVar
               ' two past. Code that reads these values by index depends on that pairing. Placing
               ' a new column between FLAG and OraVar moves both.
               MyBase.Columns.Add(dcDatVar)
               ' OraVar is a plain String with a length limit, not a time or numeric type. The
               ' table only checks its length. "9999" and "ABCD" are both accepted, and "12345" is
               ' rejected only because it has five characters.
               dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
               ' OraVar allows 4 characters, while OraVarCarR, OraVarAnaR and the Ora columns of
               ' every Inc block allow 6. A 6-character value from any of those does not fit
               ' here.
               dcOraVar.MaxLength = 4
               MyBase.Columns.Add(dcOraVar)
               ' FlagEdit is a one-character String like FLAG. The two are separate columns with
               ' separate values, so setting one leaves the other as it was, DBNull included.
               dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
               dcFlagEdit.MaxLength = 1
               MyBase.Columns.Add(dcFlagEdit)
               ' KeyDic is the first half of the table key set at the end of this method. Its
               ' four-character limit bounds that half. "AB12" can be stored, while "AB123" fails
               ' the length check before uniqueness is ever considered.
               dcKeyDic = New System.Data.DataColumn("KeyDic", GetType(String), Nothing, System.Data.MappingType.Element)
               ' A key column with a length limit has two separate checks. The length is checked
               ' when a value is written. Uniqueness of the KeyDic plus Sys_NumArc pair is checked
               ' when the row is added to the table or changed while in it.
               dcKeyDic.MaxLength = 4
               ' "PK" is only an extended property. ADO.NET stores it with the column and
               ' enforces nothing with it. The table's actual key is set by the constraint at the
               ' end of this method and covers KeyDic and Sys_NumArc only. As far as this table
               ' is concerned, every other column marked "PK" below may hold DBNull and repeated
               ' values. Sys_NumArc is part of the real key yet carries no such entry.
               dcKeyDic.ExtendedProperties.Add("PK", True)
               ' The table key is built from the column objects dcKeyDic and dcSys_NumArc, not
               ' from their positions. Moving this Add elsewhere in the list therefore keeps the
               ' key intact but changes which value an index-based read returns.
               MyBase.Columns.Add(dcKeyDic)
               ' KeyRagSoc comes right after KeyDic and shares the Key prefix. Only KeyDic belongs
               ' to the real two-column key, so KeyRagSoc may repeat across rows or stay DBNull.
               dcKeyRagSoc = New System.Data.DataColumn("KeyRagSoc", GetType(String), Nothing, System.Data.MappingType.Element)
               ' KeyRagSoc allows 40 characters against 60 for Denom1 and Denom2. A 60-character
               ' value from either Denom column is rejected here.
               dcKeyRagSoc.MaxLength = 40
               ' Each column owns its own ExtendedProperties collection. That is why the same "PK"
               ' name can be added to many columns here. Adding "PK" a second time to the same
               ' column would raise ArgumentException, because that collection rejects a key it
               ' already holds.
               dcKeyRagSoc.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcKeyRagSoc)
               dcKeyCodFis = New System.Data.DataColumn("KeyCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
               ' KeyCodFis allows 17 characters, CodFisR, CodFisInt and the CodFisInc columns 16,
               ' and CodFis and ParIva 11. A 16-character value fits KeyCodFis and CodFisR but is
               ' rejected by CodFis. Copies between these columns are bounded by the smaller
               ' limit.
               dcKeyCodFis.MaxLength = 17
               ' The value stored under "PK" is the Boolean True. When the schema is written out
               ' with WriteXmlSchema, extended properties go out as attributes on the column's
               ' schema element. In that form this marker travels as text, not as a typed value.
               dcKeyCodFis.ExtendedProperties.Add("PK", True)
               ' KeyCodFis is the third column carrying "PK", after KeyDic and KeyRagSoc. All
               ' three are Strings, with limits of 4, 40 and 17 characters. A row that fills all
               ' three to the limit holds 61 characters across them.
               MyBase.Columns.Add(dcKeyCodFis)
               ' SubIns is a one-character String without a "PK" entry. It sits between KeyCodFis
               ' and the C_ group, both of which are marked. Code that walks the marked columns in
               ' order skips from KeyCodFis straight to C_CodReg.
               dcSubIns = New System.Data.DataColumn("SubIns", GetType(String), Nothing, System.Data.MappingType.Element)
               dcSubIns.MaxLength = 1
               MyBase.Columns.Add(dcSubIns)
               ' C_CodReg, C_CodPro, C_CodCom and C_CodZon all carry "PK" and widen in turn: 1, 2,
               ' 4 and 8 characters. Filling all four to the limit takes 15 characters. A value
               ' moved from one to a narrower one, such as a 4-character C_CodCom value into
               ' C_CodPro, fails the length check.
               dcC_CodReg = New System.Data.DataColumn("C_CodReg", GetType(String), Nothing, System.Data.MappingType.Element)
               dcC_CodReg.MaxLength = 1
               dcC_CodReg.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcC_CodReg)
               dcC_CodPro = New System.Data.DataColumn("C_CodPro", GetType(String), Nothing, System.Data.MappingType.Element)
               dcC_CodPro.MaxLength = 2
               dcC_CodPro.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcC_CodPro)
               dcC_CodCom = New System.Data.DataColumn("C_CodCom", GetType(String), Nothing, System.Data.MappingType.Element)
               dcC_CodCom.MaxLength = 4
               dcC_CodCom.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcC_CodCom)
               dcC_CodZon = New System.Data.DataColumn("C_CodZon", GetType(String), Nothing, System.Data.MappingType.Element)
               ' C_CodZon is the widest of the C_ columns. "12345678" can be stored, while a ninth
               ' character is rejected on assignment and not cut off.
               dcC_CodZon.MaxLength = 8
               dcC_CodZon.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcC_CodZon)
               ' KEYCAF starts the 3-character columns. Like the C_ columns, it carries "PK" yet
               ' is not part of the constraint at the end, so two rows may hold the same KEYCAF.
               dcKEYCAF = New System.Data.DataColumn("KEYCAF", GetType(String), Nothing, System.Data.MappingType.Element)
               dcKEYCAF.MaxLength = 3
               dcKEYCAF.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcKEYCAF)
               ' SocEnte and SocEnteSav are Short, not one-character strings like the flag
               ' columns next to them. A value outside -32768 to 32767 cannot be stored in them.
               dcSocEnte = New System.Data.DataColumn("SocEnte", GetType(Short), Nothing, System.Data.MappingType.Element)
               ' A Short column converts what is assigned to it. A string such as "5" is stored as
               ' the number 5. "abc" cannot be converted and is rejected with ArgumentException,
               ' and so is 40000, which exceeds the range.
               MyBase.Columns.Add(dcSocEnte)
               ' SocEnteSav has the same Short type as SocEnte. Copying SocEnte's value into it
               ' needs no conversion and cannot fail on range. A DBNull in SocEnte carries over as
               ' DBNull.
               dcSocEnteSav = New System.Data.DataColumn("SocEnteSav", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcSocEnteSav)
               ' EntiPubblici is a one-character String with no "PK" entry. It can hold one marker
               ' character or DBNull. An empty string also passes the length check and is kept as
               ' a value distinct from DBNull.
               dcEntiPubblici = New System.Data.DataColumn("EntiPubblici", GetType(String), Nothing, System.Data.MappingType.Element)
               dcEntiPubblici.MaxLength = 1
               MyBase.Columns.Add(dcEntiPubblici)
               ' PrgForn, KEYCAF, KEYCAF_CNM, PrgForn_CNM, KEYCAF_IRAP, PrgForn_IRAP and
               ' CodCafCassFisc are all 3 characters wide. Values can move among them without
               ' failing the length check. The ScaForn columns are all 1 character.
               dcPrgForn = New System.Data.DataColumn("PrgForn", GetType(String), Nothing, System.Data.MappingType.Element)
               ' PrgForn carries "PK" and is 3 characters wide. Its neighbour ScaForn does not
               ' carry "PK". The same split between the Prg and Sca columns repeats in the _CNM
               ' and _IRAP groups.
               dcPrgForn.MaxLength = 3
               dcPrgForn.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcPrgForn)
               ' ScaForn is one character and unmarked. Among PrgForn, ScaForn and CodAnag, only
               ' ScaForn lacks the "PK" entry.
               dcScaForn = New System.Data.DataColumn("ScaForn", GetType(String), Nothing, System.Data.MappingType.Element)
               dcScaForn.MaxLength = 1
               MyBase.Columns.Add(dcScaForn)
               ' CodAnag allows 12 characters and carries "PK", but it is not in the table key.
               ' Two rows with the same CodAnag are accepted as long as their KeyDic plus
               ' Sys_NumArc pairs differ.
               dcCodAnag = New System.Data.DataColumn("CodAnag", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodAnag.MaxLength = 12
               dcCodAnag.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcCodAnag)
               ' The _CNM columns repeat KEYCAF, PrgForn, ScaForn and TipoDich with the same
               ' types and widths, so any value valid in the base column also fits bridator _CNM twin.
               ' The _IRAP group further down follows the same widths.
               dcKEYCAF_CNM = New System.Data.DataColumn("KEYCAF_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
               dcKEYCAF_CNM.MaxLength = 3
               dcKEYCAF_CNM.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcKEYCAF_CNM)
               ' PrgForn_CNM mirrors PrgForn, with the same 3-character width and the same "PK"
               ' entry. A value valid in PrgForn can be copied here without a length failure.
               dcPrgForn_CNM = New System.Data.DataColumn("PrgForn_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
               dcPrgForn_CNM.MaxLength = 3
               dcPrgForn_CNM.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcPrgForn_CNM)
               ' ScaForn_CNM, like ScaForn, has no "PK" entry. The marking pattern of the base
               ' group is kept in the _CNM group.
               dcScaForn_CNM = New System.Data.DataColumn("ScaForn_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
               dcScaForn_CNM.MaxLength = 1
               MyBase.Columns.Add(dcScaForn_CNM)
               ' TipoDich and the other Short columns marked "PK" accept zero, negative numbers
               ' and DBNull, because none of them belongs to the table key. Any range or presence
               ' rule for them lies outside this table.
               dcTipoDich = New System.Data.DataColumn("TipoDich", GetType(Short), Nothing, System.Data.MappingType.Element)
               ' TipoDich is the first Short column carrying "PK". Any value from -32768 to 32767
               ' passes, and the table attaches no meaning to particular numbers.
               dcTipoDich.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcTipoDich)
               dcTipoDich_CNM = New System.Data.DataColumn("TipoDich_CNM", GetType(Short), Nothing, System.Data.MappingType.Element)
               dcTipoDich_CNM.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcTipoDich_CNM)
               ' Stato is a Short with "PK". The StatoTelDich, StatoOTPImpTel and StatoPost
               ' columns share its type but not the marker, so only Stato counts among the marked
               ' columns.
               dcStato = New System.Data.DataColumn("Stato", GetType(Short), Nothing, System.Data.MappingType.Element)
               dcStato.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcStato)
               ' In the _IRAP group, TipoDich_IRAP is added before KEYCAF_IRAP and PrgForn_IRAP.
               ' In the base and _CNM groups, KEYCAF and PrgForn come before TipoDich. Code that
               ' reads these groups by relative position cannot apply one offset pattern to all
               ' three.
               dcTipoDich_IRAP = New System.Data.DataColumn("TipoDich_IRAP", GetType(Short), Nothing, System.Data.MappingType.Element)
               dcTipoDich_IRAP.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcTipoDich_IRAP)
               dcKEYCAF_IRAP = New System.Data.DataColumn("KEYCAF_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
               dcKEYCAF_IRAP.MaxLength = 3
               dcKEYCAF_IRAP.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcKEYCAF_IRAP)
               dcPrgForn_IRAP = New System.Data.DataColumn("PrgForn_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
               dcPrgForn_IRAP.MaxLength = 3
               dcPrgForn_IRAP.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcPrgForn_IRAP)
               ' PrgTipoDichRed, PrgTipoDichIrap and PrgTipoDichCNM are Shorts with "PK". The
               ' first two sit here, while PrgTipoDichCNM is added later, after Simulazione. Their
               ' range tops out at 32767.
               dcPrgTipoDichRed = New System.Data.DataColumn("PrgTipoDichRed", GetType(Short), Nothing, System.Data.MappingType.Element)
               dcPrgTipoDichRed.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcPrgTipoDichRed)
               dcReddIrap = New System.Data.DataColumn("ReddIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
               dcReddIrap.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcReddIrap)
               dcPrgTipoDichIrap = New System.Data.DataColumn("PrgTipoDichIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
               dcPrgTipoDichIrap.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcPrgTipoDichIrap)
               ' TipoDichSemp770 is another Short with "PK" and is not in the table key. DBNull is
               ' a valid state for it on any row.
               dcTipoDichSemp770 = New System.Data.DataColumn("TipoDichSemp770", GetType(Short), Nothing, System.Data.MappingType.Element)
               dcTipoDichSemp770.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcTipoDichSemp770)
               ' CorrIntParz770 is a one-character String with "PK". A single character or DBNull
               ' can be stored, and two characters fail the length check.
               dcCorrIntParz770 = New System.Data.DataColumn("CorrIntParz770", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCorrIntParz770.MaxLength = 1
               dcCorrIntParz770.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcCorrIntParz770)
               ' IniPer and FinPer share the 8-character limit. The table imposes no ordering
               ' between them and does not require either one to be filled.
               dcIniPer = New System.Data.DataColumn("IniPer", GetType(String), Nothing, System.Data.MappingType.Element)
               ' An 8-character value such as "12345678" fits IniPer. Because the column is a
               ' String, any ordering between IniPer and FinPer values is text ordering, not
               ' numeric or date ordering.
               dcIniPer.MaxLength = 8
               dcIniPer.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcIniPer)
               dcFinPer = New System.Data.DataColumn("FinPer", GetType(String), Nothing, System.Data.MappingType.Element)
               dcFinPer.MaxLength = 8
               dcFinPer.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcFinPer)
               ' Simulazione is a one-character String with "PK". It holds a single marker or
               ' DBNull, and the table does not restrict which character.
               dcSimulazione = New System.Data.DataColumn("Simulazione", GetType(String), Nothing, System.Data.MappingType.Element)
               dcSimulazione.MaxLength = 1
               dcSimulazione.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcSimulazione)
               ' PrgTipoDichCNM joins the other PrgTipoDich Shorts in type and marking but sits
               ' after Simulazione. An index-based walk meets it apart from PrgTipoDichRed and
               ' PrgTipoDichIrap.
               dcPrgTipoDichCNM = New System.Data.DataColumn("PrgTipoDichCNM", GetType(Short), Nothing, System.Data.MappingType.Element)
               dcPrgTipoDichCNM.ExtendedProperties.Add("PK", True)
               MyBase.Columns.Add(dcPrgTipoDichCNM)
               ' The three StatoTelDich columns are Short like Stato but carry no "PK" entry.
               dcStatoTelDich = New System.Data.DataColumn("StatoTelDich", GetType(Short), Nothing, System.Data.MappingType.Element)
               ' StatoTelDich is followed by StatoTelDichIrap and StatoTelDichCNM in consecutive
               ' positions. The three carry the same Short type, so a value can be copied among
               ' them without conversion.
               MyBase.Columns.Add(dcStatoTelDich)
               dcStatoTelDichIrap = New System.Data.DataColumn("StatoTelDichIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcStatoTelDichIrap)
               dcStatoTelDichCNM = New System.Data.DataColumn("StatoTelDichCNM", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcStatoTelDichCNM)
               ' CodFis, ParIva, FisFus and CodFisSocDic_IRAP all allow 11 characters, so a value
               ' valid in one fits the other three.
               dcCodFis = New System.Data.DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
               ' CodFis allows 11 characters, while KeyCodFis allows 17 and CodFisR 16. A value
               ' taken from CodFis fits all of the wider columns, but a longer value copied back
               ' into CodFis is rejected.
               dcCodFis.MaxLength = 11
               MyBase.Columns.Add(dcCodFis)
               dcParIva = New System.Data.DataColumn("ParIva", GetType(String), Nothing, System.Data.MappingType.Element)
               dcParIva.MaxLength = 11
               MyBase.Columns.Add(dcParIva)
               ' DatAppBil and DatTermine are 8-character Strings. The table does not check their
               ' content. "ABCDEFGH" is stored as readily as a numeric string, and a ninth
               ' character is rejected.
               dcDatAppBil = New System.Data.DataColumn("DatAppBil", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatAppBil.MaxLength = 8
               MyBase.Columns.Add(dcDatAppBil)
               dcDatTermine = New System.Data.DataColumn("DatTermine", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatTermine.MaxLength = 8
               MyBase.Columns.Add(dcDatTermine)
               ' Every phone number is split into a Pref column of 4 characters and a Tel column
               ' of 10, at most 14 characters for the pair. The same split repeats for the R
               ' columns, every Inc block and the Fax pair.
               dcPrefS = New System.Data.DataColumn("PrefS", GetType(String), Nothing, System.Data.MappingType.Element)
               ' PrefS pairs with TelS for 14 characters in total. Each half is checked on its
               ' own, so a 12-character number must be split so that neither part exceeds its
               ' limit, for example 4 plus 8.
               dcPrefS.MaxLength = 4
               MyBase.Columns.Add(dcPrefS)
               dcTelS = New System.Data.DataColumn("TelS", GetType(String), Nothing, System.Data.MappingType.Element)
               dcTelS.MaxLength = 10
               MyBase.Columns.Add(dcTelS)
               ' PrefFax and TelFax repeat the 4 plus 10 split of PrefS and TelS. A value copied
               ' from one pair to the matching column of the other always fits.
               dcPrefFax = New System.Data.DataColumn("PrefFax", GetType(String), Nothing, System.Data.MappingType.Element)
               dcPrefFax.MaxLength = 4
               MyBase.Columns.Add(dcPrefFax)
               dcTelFax = New System.Data.DataColumn("TelFax", GetType(String), Nothing, System.Data.MappingType.Element)
               dcTelFax.MaxLength = 10
               MyBase.Columns.Add(dcTelFax)
               ' Denom1 and Denom2 each allow 60 characters, so a text spread over both holds at
               ' most 120. Splitting a longer text between them is left to whoever fills the row.
               dcDenom1 = New System.Data.DataColumn("Denom1", GetType(String), Nothing, System.Data.MappingType.Element)
               ' The 60-character limit applies to Denom1 alone. A 61-character text has to be
               ' split, for example 60 characters here and 1 in Denom2, or it is rejected on
               ' assignment.
               dcDenom1.MaxLength = 60
               MyBase.Columns.Add(dcDenom1)
               dcDenom2 = New System.Data.DataColumn("Denom2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDenom2.MaxLength = 60
               MyBase.Columns.Add(dcDenom2)
               ' EMail allows 50 characters; a longer address is rejected on assignment, not
               ' shortened.
               dcEMail = New System.Data.DataColumn("EMail", GetType(String), Nothing, System.Data.MappingType.Element)
               ' EMail is a String with only a length limit. Its form is not checked, so "x" is
               ' accepted while a 51-character address is not.
               dcEMail.MaxLength = 50
               MyBase.Columns.Add(dcEMail)
               ' The ...Leg and ...Fis address groups use identical widths: code 4, name 28,
               ' province 2, street 30, postal code 5. Because the ResInc groups of every Inc
               ' block use the same widths, a full address can be copied among all of them
               ' without failing a length check.
               dcCodComLeg = New System.Data.DataColumn("CodComLeg", GetType(String), Nothing, System.Data.MappingType.Element)
               ' The Leg address group totals 69 characters: 4 for the code, 28 for the name, 2
               ' for the province, 30 for the street and 5 for the postal code. The Fis group and
               ' each ResInc group total the same 69.
               dcCodComLeg.MaxLength = 4
               MyBase.Columns.Add(dcCodComLeg)
               dcComLeg = New System.Data.DataColumn("ComLeg", GetType(String), Nothing, System.Data.MappingType.Element)
               dcComLeg.MaxLength = 28
               MyBase.Columns.Add(dcComLeg)
               dcProLeg = New System.Data.DataColumn("ProLeg", GetType(String), Nothing, System.Data.MappingType.Element)
               dcProLeg.MaxLength = 2
               MyBase.Columns.Add(dcProLeg)
               dcIndLeg = New System.Data.DataColumn("IndLeg", GetType(String), Nothing, System.Data.MappingType.Element)
               dcIndLeg.MaxLength = 30
               MyBase.Columns.Add(dcIndLeg)
               ' CapLeg is a String, so a postal code keeps its leading zeros. "00100" is stored
               ' as five characters, where a numeric column would keep only 100.
               dcCapLeg = New System.Data.DataColumn("CapLeg", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCapLeg.MaxLength = 5
               MyBase.Columns.Add(dcCapLeg)
               ' CodComFis starts the Fis address group, which follows the Leg group directly.
               ' Each Fis column sits five positions after its Leg counterpart, so CodComFis is
               ' five past CodComLeg and CapFis five past CapLeg.
               dcCodComFis = New System.Data.DataColumn("CodComFis", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodComFis.MaxLength = 4
               MyBase.Columns.Add(dcCodComFis)
               dcComFis = New System.Data.DataColumn("ComFis", GetType(String), Nothing, System.Data.MappingType.Element)
               dcComFis.MaxLength = 28
               MyBase.Columns.Add(dcComFis)
               dcProFis = New System.Data.DataColumn("ProFis", GetType(String), Nothing, System.Data.MappingType.Element)
               dcProFis.MaxLength = 2
               MyBase.Columns.Add(dcProFis)
               dcIndFis = New System.Data.DataColumn("IndFis", GetType(String), Nothing, System.Data.MappingType.Element)
               dcIndFis.MaxLength = 30
               MyBase.Columns.Add(dcIndFis)
               dcCapFis = New System.Data.DataColumn("CapFis", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCapFis.MaxLength = 5
               MyBase.Columns.Add(dcCapFis)
               ' CodReg_Irap allows 2 characters while C_CodReg allows 1. A 2-character value
               ' from here does not fit C_CodReg.
               dcCodReg_Irap = New System.Data.DataColumn("CodReg_Irap", GetType(String), Nothing, System.Data.MappingType.Element)
               ' CodReg_Irap allows two characters. It sits among unmarked columns and has no "PK"
               ' entry, unlike C_CodReg.
               dcCodReg_Irap.MaxLength = 2
               MyBase.Columns.Add(dcCodReg_Irap)
               ' Natura is a Short, so only values that convert to a number in -32768 to 32767 are
               ' accepted. A letter is rejected with ArgumentException.
               dcNatura = New System.Data.DataColumn("Natura", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcNatura)
               ' Situaz is a one-character String, while SituazCM right below it is a Short.
               ' Despite the shared prefix they take different kinds of value.
               dcSituaz = New System.Data.DataColumn("Situaz", GetType(String), Nothing, System.Data.MappingType.Element)
               dcSituaz.MaxLength = 1
               MyBase.Columns.Add(dcSituaz)
               ' SituazCM is a Short and takes numbers, while Situaz above it takes one character.
               ' Copying Situaz into SituazCM works only when that character is a digit, such as
               ' "3". A letter such as "A" fails the conversion.
               dcSituazCM = New System.Data.DataColumn("SituazCM", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcSituazCM)
               ' FisFus shares the 11-character width of CodFis. A value from KeyCodFis longer
               ' than 11 characters does not fit here.
               dcFisFus = New System.Data.DataColumn("FisFus", GetType(String), Nothing, System.Data.MappingType.Element)
               dcFisFus.MaxLength = 11
               MyBase.Columns.Add(dcFisFus)
               ' EventiEcc, CanoneRAI, Onlus and CodSetAtt are Shorts, while EnteAss and
               ' GrandiContr next to them are one-character Strings. A marker such as "S" fits the
               ' String columns but fails conversion into the Short ones.
               dcEventiEcc = New System.Data.DataColumn("EventiEcc", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcEventiEcc)
               dcEnteAss = New System.Data.DataColumn("EnteAss", GetType(String), Nothing, System.Data.MappingType.Element)
               dcEnteAss.MaxLength = 1
               MyBase.Columns.Add(dcEnteAss)
               dcGrandiContr = New System.Data.DataColumn("GrandiContr", GetType(String), Nothing, System.Data.MappingType.Element)
               dcGrandiContr.MaxLength = 1
               MyBase.Columns.Add(dcGrandiContr)
               ' CanoneRAI and Onlus are consecutive Shorts with no "PK" entry. Zero, negatives
               ' and DBNull are all accepted.
               dcCanoneRAI = New System.Data.DataColumn("CanoneRAI", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcCanoneRAI)
               dcOnlus = New System.Data.DataColumn("Onlus", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcOnlus)
               dcCodSetAtt = New System.Data.DataColumn("CodSetAtt", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcCodSetAtt)
               ' CodAnaR, CodAnaSocR and every CodAnaInc allow 12 characters, the same as
               ' CodAnag, so a value from CodAnag fits any of them.
               dcCodAnaR = New System.Data.DataColumn("CodAnaR", GetType(String), Nothing, System.Data.MappingType.Element)
               ' CodAnaR matches the 12-character width of CodAnag. Values move between them in
               ' either direction without a length failure.
               dcCodAnaR.MaxLength = 12
               MyBase.Columns.Add(dcCodAnaR)
               ' Each DatVar...R column (8 characters) pairs with an OraVar...R column (6
               ' characters). The same 8 + 6 pairs recur in every Inc block.
               dcDatVarCarR = New System.Data.DataColumn("DatVarCarR", GetType(String), Nothing, System.Data.MappingType.Element)
               ' DatVarCarR and OraVarCarR together take 14 characters. The DatVarAnaR and
               ' OraVarAnaR pair right after uses the same 8 plus 6 split.
               dcDatVarCarR.MaxLength = 8
               MyBase.Columns.Add(dcDatVarCarR)
               dcOraVarCarR = New System.Data.DataColumn("OraVarCarR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcOraVarCarR.MaxLength = 6
               MyBase.Columns.Add(dcOraVarCarR)
               dcDatVarAnaR = New System.Data.DataColumn("DatVarAnaR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatVarAnaR.MaxLength = 8
               MyBase.Columns.Add(dcDatVarAnaR)
               dcOraVarAnaR = New System.Data.DataColumn("OraVarAnaR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcOraVarAnaR.MaxLength = 6
               MyBase.Columns.Add(dcOraVarAnaR)
               ' DatCarOldR is another 8-character String. Nothing in the table links its value to
               ' DatCarR or requires either one to be filled.
               dcDatCarOldR = New System.Data.DataColumn("DatCarOldR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatCarOldR.MaxLength = 8
               MyBase.Columns.Add(dcDatCarOldR)
               ' CodFisR allows 16 characters. A 17-character KeyCodFis value does not fit here,
               ' while any CodFis or FisFus value does.
               dcCodFisR = New System.Data.DataColumn("CodFisR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodFisR.MaxLength = 16
               MyBase.Columns.Add(dcCodFisR)
               dcCodAnaSocR = New System.Data.DataColumn("CodAnaSocR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodAnaSocR.MaxLength = 12
               MyBase.Columns.Add(dcCodAnaSocR)
               ' CodFisSocDic_IRAP, at 11 characters, is narrower than CodFisR at 16. A
               ' 16-character value from CodFisR fails the length check here.
               dcCodFisSocDic_IRAP = New System.Data.DataColumn("CodFisSocDic_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodFisSocDic_IRAP.MaxLength = 11
               MyBase.Columns.Add(dcCodFisSocDic_IRAP)
               ' CognomeR and the CognomeInc columns allow 38 characters, while CognomeInt and
               ' bridator _CNM and _IRAP twins allow 60. A surname longer than 38 fits the Int columns
               ' but not these. NomeR and all Nome columns share the 20-character limit.
               dcCognomeR = New System.Data.DataColumn("CognomeR", GetType(String), Nothing, System.Data.MappingType.Element)
               ' A 39-character surname is rejected by CognomeR but accepted by CognomeInt, whose
               ' limit is 60. Moving surnames from the Int columns into this one can therefore
               ' fail.
               dcCognomeR.MaxLength = 38
               MyBase.Columns.Add(dcCognomeR)
               dcNomeR = New System.Data.DataColumn("NomeR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcNomeR.MaxLength = 20
               MyBase.Columns.Add(dcNomeR)
               ' SessoR is one character wide, so it holds a single marker or DBNull. The same
               ' width applies to SessoInc in every Inc block.
               dcSessoR = New System.Data.DataColumn("SessoR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcSessoR.MaxLength = 1
               MyBase.Columns.Add(dcSessoR)
               dcDatNasR = New System.Data.DataColumn("DatNasR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatNasR.MaxLength = 8
               MyBase.Columns.Add(dcDatNasR)
               ' The birthplace group CodComNasR, ComNasR and ProNasR uses the 4, 28 and 2 widths
               ' of the address groups, 34 characters in all. A code, name and province taken from
               ' an address group fit here unchanged.
               dcCodComNasR = New System.Data.DataColumn("CodComNasR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodComNasR.MaxLength = 4
               MyBase.Columns.Add(dcCodComNasR)
               dcComNasR = New System.Data.DataColumn("ComNasR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcComNasR.MaxLength = 28
               MyBase.Columns.Add(dcComNasR)
               dcProNasR = New System.Data.DataColumn("ProNasR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcProNasR.MaxLength = 2
               MyBase.Columns.Add(dcProNasR)
               ' CodCarR and StpDatCarR are Short, while DatCarR and DatCarOldR are 8-character
               ' strings.
               dcCodCarR = New System.Data.DataColumn("CodCarR", GetType(Short), Nothing, System.Data.MappingType.Element)
               ' CodCarR is a Short and DatCarR an 8-character String. StpDatCarR, the other Short
               ' named with it, is added much later, after the mail flags, so its position is far
               ' from CodCarR.
               MyBase.Columns.Add(dcCodCarR)
               dcDatCarR = New System.Data.DataColumn("DatCarR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatCarR.MaxLength = 8
               MyBase.Columns.Add(dcDatCarR)
               ' PrefR and TelR repeat the 4 plus 10 phone split, so a number stored in PrefS and
               ' TelS fits here unchanged.
               dcPrefR = New System.Data.DataColumn("PrefR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcPrefR.MaxLength = 4
               MyBase.Columns.Add(dcPrefR)
               dcTelR = New System.Data.DataColumn("TelR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcTelR.MaxLength = 10
               MyBase.Columns.Add(dcTelR)
               ' RifConv is a Short placed between the R contact columns and the mail flags. It
               ' accepts any number in the Short range or DBNull.
               dcRifConv = New System.Data.DataColumn("RifConv", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcRifConv)
               ' The notification columns from here on are one-character strings, so each holds a
               ' single marker or DBNull. A value such as "SI" is rejected by the length check.
               dcNonInviareMail = New System.Data.DataColumn("NonInviareMail", GetType(String), Nothing, System.Data.MappingType.Element)
               ' NonInviareMail and the MailInviata columns after it each hold one character. The
               ' table does not link them, so setting one flag leaves the others untouched.
               dcNonInviareMail.MaxLength = 1
               MyBase.Columns.Add(dcNonInviareMail)
               dcMailInviataSoc = New System.Data.DataColumn("MailInviataSoc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcMailInviataSoc.MaxLength = 1
               MyBase.Columns.Add(dcMailInviataSoc)
               dcMailInviataEnti = New System.Data.DataColumn("MailInviataEnti", GetType(String), Nothing, System.Data.MappingType.Element)
               dcMailInviataEnti.MaxLength = 1
               MyBase.Columns.Add(dcMailInviataEnti)
               dcMailInviataImpTel = New System.Data.DataColumn("MailInviataImpTel", GetType(String), Nothing, System.Data.MappingType.Element)
               dcMailInviataImpTel.MaxLength = 1
               MyBase.Columns.Add(dcMailInviataImpTel)
               ' NonInviareMailCNM and MailInviataCNM repeat the base mail flags for CNM at the
               ' same one-character width. MailInvImpTelCNM uses a shortened name but the same
               ' rule.
               dcNonInviareMailCNM = New System.Data.DataColumn("NonInviareMailCNM", GetType(String), Nothing, System.Data.MappingType.Element)
               dcNonInviareMailCNM.MaxLength = 1
               MyBase.Columns.Add(dcNonInviareMailCNM)
               dcMailInviataCNM = New System.Data.DataColumn("MailInviataCNM", GetType(String), Nothing, System.Data.MappingType.Element)
               dcMailInviataCNM.MaxLength = 1
               MyBase.Columns.Add(dcMailInviataCNM)
               dcMailInvImpTelCNM = New System.Data.DataColumn("MailInvImpTelCNM", GetType(String), Nothing, System.Data.MappingType.Element)
               dcMailInvImpTelCNM.MaxLength = 1
               MyBase.Columns.Add(dcMailInvImpTelCNM)
               ' The first Inc block has no number in bridator column names, while blocks 2 to 5
               ' append 2, 3, 4 or 5 to every name. CognomeInc1 therefore does not exist; the
               ' first surname column is CognomeInc. Each block has 21 columns with identical
               ' types and widths, 105 columns for all five. Adding a block means repeating all
               ' 21 with a new suffix, and keeping the widths equal is what lets a whole block be
               ' copied into another.
               dcCodAnaInc = New System.Data.DataColumn("CodAnaInc", GetType(String), Nothing, System.Data.MappingType.Element)
               ' The block starting here is contiguous. CodAnaInc2 sits 21 positions after
               ' CodAnaInc, CodAnaInc3 42 after, and in general block k starts 21 times (k - 1)
               ' past CodAnaInc. Code that steps between blocks by position relies on that spacing
               ' of 21.
               dcCodAnaInc.MaxLength = 12
               MyBase.Columns.Add(dcCodAnaInc)
               dcDatVarCarInc = New System.Data.DataColumn("DatVarCarInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatVarCarInc.MaxLength = 8
               MyBase.Columns.Add(dcDatVarCarInc)
               dcOraVarCarInc = New System.Data.DataColumn("OraVarCarInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcOraVarCarInc.MaxLength = 6
               MyBase.Columns.Add(dcOraVarCarInc)
               dcDatVarAnaInc = New System.Data.DataColumn("DatVarAnaInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatVarAnaInc.MaxLength = 8
               MyBase.Columns.Add(dcDatVarAnaInc)
               dcOraVarAnaInc = New System.Data.DataColumn("OraVarAnaInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcOraVarAnaInc.MaxLength = 6
               MyBase.Columns.Add(dcOraVarAnaInc)
               dcCodFisInc = New System.Data.DataColumn("CodFisInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodFisInc.MaxLength = 16
               MyBase.Columns.Add(dcCodFisInc)
               dcCognomeInc = New System.Data.DataColumn("CognomeInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCognomeInc.MaxLength = 38
               MyBase.Columns.Add(dcCognomeInc)
               dcNomeInc = New System.Data.DataColumn("NomeInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcNomeInc.MaxLength = 20
               MyBase.Columns.Add(dcNomeInc)
               dcSessoInc = New System.Data.DataColumn("SessoInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcSessoInc.MaxLength = 1
               MyBase.Columns.Add(dcSessoInc)
               dcDatNasInc = New System.Data.DataColumn("DatNasInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatNasInc.MaxLength = 8
               MyBase.Columns.Add(dcDatNasInc)
               dcCodComNasInc = New System.Data.DataColumn("CodComNasInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodComNasInc.MaxLength = 4
               MyBase.Columns.Add(dcCodComNasInc)
               dcComNasInc = New System.Data.DataColumn("ComNasInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcComNasInc.MaxLength = 28
               MyBase.Columns.Add(dcComNasInc)
               dcProNasInc = New System.Data.DataColumn("ProNasInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcProNasInc.MaxLength = 2
               MyBase.Columns.Add(dcProNasInc)
               ' TipoSoggInc is the only Short in each Inc block; the other 20 columns are
               ' strings. The same holds for TipoSoggInc2 to TipoSoggInc5.
               dcTipoSoggInc = New System.Data.DataColumn("TipoSoggInc", GetType(Short), Nothing, System.Data.MappingType.Element)
               ' TipoSoggInc is the fourteenth column of each block, after ProNasInc. Within every
               ' block it keeps the same offset, 13 positions past the block's CodAna column.
               MyBase.Columns.Add(dcTipoSoggInc)
               ' The residence group of each block repeats the 69-character address layout. A Leg
               ' or Fis address can be copied into the ResInc columns of any block without a
               ' length failure.
               dcCodComResInc = New System.Data.DataColumn("CodComResInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodComResInc.MaxLength = 4
               MyBase.Columns.Add(dcCodComResInc)
               dcComResInc = New System.Data.DataColumn("ComResInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcComResInc.MaxLength = 28
               MyBase.Columns.Add(dcComResInc)
               dcProResInc = New System.Data.DataColumn("ProResInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcProResInc.MaxLength = 2
               MyBase.Columns.Add(dcProResInc)
               dcIndResInc = New System.Data.DataColumn("IndResInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcIndResInc.MaxLength = 30
               MyBase.Columns.Add(dcIndResInc)
               dcCapResInc = New System.Data.DataColumn("CapResInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCapResInc.MaxLength = 5
               MyBase.Columns.Add(dcCapResInc)
               dcPrefInc = New System.Data.DataColumn("PrefInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcPrefInc.MaxLength = 4
               MyBase.Columns.Add(dcPrefInc)
               dcTelInc = New System.Data.DataColumn("TelInc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcTelInc.MaxLength = 10
               MyBase.Columns.Add(dcTelInc)
               ' The second block starts here. Adding up its 20 String limits gives
               ' 12+8+6+8+6+16+38+20+1+8+4+28+2+4+28+2+30+5+4+10, which is 240 characters, plus
               ' the Short TipoSoggInc2. Every block has that same total.
               dcCodAnaInc2 = New System.Data.DataColumn("CodAnaInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodAnaInc2.MaxLength = 12
               MyBase.Columns.Add(dcCodAnaInc2)
               dcDatVarCarInc2 = New System.Data.DataColumn("DatVarCarInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatVarCarInc2.MaxLength = 8
               MyBase.Columns.Add(dcDatVarCarInc2)
               dcOraVarCarInc2 = New System.Data.DataColumn("OraVarCarInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcOraVarCarInc2.MaxLength = 6
               MyBase.Columns.Add(dcOraVarCarInc2)
               dcDatVarAnaInc2 = New System.Data.DataColumn("DatVarAnaInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatVarAnaInc2.MaxLength = 8
               MyBase.Columns.Add(dcDatVarAnaInc2)
               dcOraVarAnaInc2 = New System.Data.DataColumn("OraVarAnaInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcOraVarAnaInc2.MaxLength = 6
               MyBase.Columns.Add(dcOraVarAnaInc2)
               dcCodFisInc2 = New System.Data.DataColumn("CodFisInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodFisInc2.MaxLength = 16
               MyBase.Columns.Add(dcCodFisInc2)
               dcCognomeInc2 = New System.Data.DataColumn("CognomeInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCognomeInc2.MaxLength = 38
               MyBase.Columns.Add(dcCognomeInc2)
               dcNomeInc2 = New System.Data.DataColumn("NomeInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcNomeInc2.MaxLength = 20
               MyBase.Columns.Add(dcNomeInc2)
               dcSessoInc2 = New System.Data.DataColumn("SessoInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcSessoInc2.MaxLength = 1
               MyBase.Columns.Add(dcSessoInc2)
               dcDatNasInc2 = New System.Data.DataColumn("DatNasInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatNasInc2.MaxLength = 8
               MyBase.Columns.Add(dcDatNasInc2)
               dcCodComNasInc2 = New System.Data.DataColumn("CodComNasInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodComNasInc2.MaxLength = 4
               MyBase.Columns.Add(dcCodComNasInc2)
               dcComNasInc2 = New System.Data.DataColumn("ComNasInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcComNasInc2.MaxLength = 28
               MyBase.Columns.Add(dcComNasInc2)
               dcProNasInc2 = New System.Data.DataColumn("ProNasInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcProNasInc2.MaxLength = 2
               MyBase.Columns.Add(dcProNasInc2)
               dcTipoSoggInc2 = New System.Data.DataColumn("TipoSoggInc2", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcTipoSoggInc2)
               dcCodComResInc2 = New System.Data.DataColumn("CodComResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodComResInc2.MaxLength = 4
               MyBase.Columns.Add(dcCodComResInc2)
               dcComResInc2 = New System.Data.DataColumn("ComResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcComResInc2.MaxLength = 28
               MyBase.Columns.Add(dcComResInc2)
               dcProResInc2 = New System.Data.DataColumn("ProResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcProResInc2.MaxLength = 2
               MyBase.Columns.Add(dcProResInc2)
               dcIndResInc2 = New System.Data.DataColumn("IndResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcIndResInc2.MaxLength = 30
               MyBase.Columns.Add(dcIndResInc2)
               dcCapResInc2 = New System.Data.DataColumn("CapResInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCapResInc2.MaxLength = 5
               MyBase.Columns.Add(dcCapResInc2)
               dcPrefInc2 = New System.Data.DataColumn("PrefInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcPrefInc2.MaxLength = 4
               MyBase.Columns.Add(dcPrefInc2)
               dcTelInc2 = New System.Data.DataColumn("TelInc2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcTelInc2.MaxLength = 10
               MyBase.Columns.Add(dcTelInc2)
               ' The third block starts 42 positions after CodAnaInc and repeats the widths of the
               ' first two exactly.
               dcCodAnaInc3 = New System.Data.DataColumn("CodAnaInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodAnaInc3.MaxLength = 12
               MyBase.Columns.Add(dcCodAnaInc3)
               dcDatVarCarInc3 = New System.Data.DataColumn("DatVarCarInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatVarCarInc3.MaxLength = 8
               MyBase.Columns.Add(dcDatVarCarInc3)
               dcOraVarCarInc3 = New System.Data.DataColumn("OraVarCarInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcOraVarCarInc3.MaxLength = 6
               MyBase.Columns.Add(dcOraVarCarInc3)
               dcDatVarAnaInc3 = New System.Data.DataColumn("DatVarAnaInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatVarAnaInc3.MaxLength = 8
               MyBase.Columns.Add(dcDatVarAnaInc3)
               dcOraVarAnaInc3 = New System.Data.DataColumn("OraVarAnaInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcOraVarAnaInc3.MaxLength = 6
               MyBase.Columns.Add(dcOraVarAnaInc3)
               dcCodFisInc3 = New System.Data.DataColumn("CodFisInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodFisInc3.MaxLength = 16
               MyBase.Columns.Add(dcCodFisInc3)
               dcCognomeInc3 = New System.Data.DataColumn("CognomeInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCognomeInc3.MaxLength = 38
               MyBase.Columns.Add(dcCognomeInc3)
               dcNomeInc3 = New System.Data.DataColumn("NomeInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcNomeInc3.MaxLength = 20
               MyBase.Columns.Add(dcNomeInc3)
               dcSessoInc3 = New System.Data.DataColumn("SessoInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcSessoInc3.MaxLength = 1
               MyBase.Columns.Add(dcSessoInc3)
               dcDatNasInc3 = New System.Data.DataColumn("DatNasInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatNasInc3.MaxLength = 8
               MyBase.Columns.Add(dcDatNasInc3)
               dcCodComNasInc3 = New System.Data.DataColumn("CodComNasInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodComNasInc3.MaxLength = 4
               MyBase.Columns.Add(dcCodComNasInc3)
               dcComNasInc3 = New System.Data.DataColumn("ComNasInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcComNasInc3.MaxLength = 28
               MyBase.Columns.Add(dcComNasInc3)
               dcProNasInc3 = New System.Data.DataColumn("ProNasInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcProNasInc3.MaxLength = 2
               MyBase.Columns.Add(dcProNasInc3)
               dcTipoSoggInc3 = New System.Data.DataColumn("TipoSoggInc3", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcTipoSoggInc3)
               dcCodComResInc3 = New System.Data.DataColumn("CodComResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodComResInc3.MaxLength = 4
               MyBase.Columns.Add(dcCodComResInc3)
               dcComResInc3 = New System.Data.DataColumn("ComResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcComResInc3.MaxLength = 28
               MyBase.Columns.Add(dcComResInc3)
               dcProResInc3 = New System.Data.DataColumn("ProResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcProResInc3.MaxLength = 2
               MyBase.Columns.Add(dcProResInc3)
               dcIndResInc3 = New System.Data.DataColumn("IndResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcIndResInc3.MaxLength = 30
               MyBase.Columns.Add(dcIndResInc3)
               dcCapResInc3 = New System.Data.DataColumn("CapResInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCapResInc3.MaxLength = 5
               MyBase.Columns.Add(dcCapResInc3)
               dcPrefInc3 = New System.Data.DataColumn("PrefInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcPrefInc3.MaxLength = 4
               MyBase.Columns.Add(dcPrefInc3)
               dcTelInc3 = New System.Data.DataColumn("TelInc3", GetType(String), Nothing, System.Data.MappingType.Element)
               dcTelInc3.MaxLength = 10
               MyBase.Columns.Add(dcTelInc3)
               ' The fourth block starts 63 positions after CodAnaInc, with the same 21 columns
               ' and widths.
               dcCodAnaInc4 = New System.Data.DataColumn("CodAnaInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodAnaInc4.MaxLength = 12
               MyBase.Columns.Add(dcCodAnaInc4)
               dcDatVarCarInc4 = New System.Data.DataColumn("DatVarCarInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatVarCarInc4.MaxLength = 8
               MyBase.Columns.Add(dcDatVarCarInc4)
               dcOraVarCarInc4 = New System.Data.DataColumn("OraVarCarInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcOraVarCarInc4.MaxLength = 6
               MyBase.Columns.Add(dcOraVarCarInc4)
               dcDatVarAnaInc4 = New System.Data.DataColumn("DatVarAnaInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatVarAnaInc4.MaxLength = 8
               MyBase.Columns.Add(dcDatVarAnaInc4)
               dcOraVarAnaInc4 = New System.Data.DataColumn("OraVarAnaInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcOraVarAnaInc4.MaxLength = 6
               MyBase.Columns.Add(dcOraVarAnaInc4)
               dcCodFisInc4 = New System.Data.DataColumn("CodFisInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodFisInc4.MaxLength = 16
               MyBase.Columns.Add(dcCodFisInc4)
               dcCognomeInc4 = New System.Data.DataColumn("CognomeInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCognomeInc4.MaxLength = 38
               MyBase.Columns.Add(dcCognomeInc4)
               dcNomeInc4 = New System.Data.DataColumn("NomeInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcNomeInc4.MaxLength = 20
               MyBase.Columns.Add(dcNomeInc4)
               dcSessoInc4 = New System.Data.DataColumn("SessoInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcSessoInc4.MaxLength = 1
               MyBase.Columns.Add(dcSessoInc4)
               dcDatNasInc4 = New System.Data.DataColumn("DatNasInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatNasInc4.MaxLength = 8
               MyBase.Columns.Add(dcDatNasInc4)
               dcCodComNasInc4 = New System.Data.DataColumn("CodComNasInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodComNasInc4.MaxLength = 4
               MyBase.Columns.Add(dcCodComNasInc4)
               dcComNasInc4 = New System.Data.DataColumn("ComNasInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcComNasInc4.MaxLength = 28
               MyBase.Columns.Add(dcComNasInc4)
               dcProNasInc4 = New System.Data.DataColumn("ProNasInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcProNasInc4.MaxLength = 2
               MyBase.Columns.Add(dcProNasInc4)
               dcTipoSoggInc4 = New System.Data.DataColumn("TipoSoggInc4", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcTipoSoggInc4)
               dcCodComResInc4 = New System.Data.DataColumn("CodComResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodComResInc4.MaxLength = 4
               MyBase.Columns.Add(dcCodComResInc4)
               dcComResInc4 = New System.Data.DataColumn("ComResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcComResInc4.MaxLength = 28
               MyBase.Columns.Add(dcComResInc4)
               dcProResInc4 = New System.Data.DataColumn("ProResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcProResInc4.MaxLength = 2
               MyBase.Columns.Add(dcProResInc4)
               dcIndResInc4 = New System.Data.DataColumn("IndResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcIndResInc4.MaxLength = 30
               MyBase.Columns.Add(dcIndResInc4)
               dcCapResInc4 = New System.Data.DataColumn("CapResInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCapResInc4.MaxLength = 5
               MyBase.Columns.Add(dcCapResInc4)
               dcPrefInc4 = New System.Data.DataColumn("PrefInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcPrefInc4.MaxLength = 4
               MyBase.Columns.Add(dcPrefInc4)
               dcTelInc4 = New System.Data.DataColumn("TelInc4", GetType(String), Nothing, System.Data.MappingType.Element)
               dcTelInc4.MaxLength = 10
               MyBase.Columns.Add(dcTelInc4)
               ' The fifth and last block starts 84 positions after CodAnaInc. Its final column,
               ' TelInc5, ends the run of five blocks.
               dcCodAnaInc5 = New System.Data.DataColumn("CodAnaInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodAnaInc5.MaxLength = 12
               MyBase.Columns.Add(dcCodAnaInc5)
               dcDatVarCarInc5 = New System.Data.DataColumn("DatVarCarInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatVarCarInc5.MaxLength = 8
               MyBase.Columns.Add(dcDatVarCarInc5)
               dcOraVarCarInc5 = New System.Data.DataColumn("OraVarCarInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcOraVarCarInc5.MaxLength = 6
               MyBase.Columns.Add(dcOraVarCarInc5)
               dcDatVarAnaInc5 = New System.Data.DataColumn("DatVarAnaInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatVarAnaInc5.MaxLength = 8
               MyBase.Columns.Add(dcDatVarAnaInc5)
               dcOraVarAnaInc5 = New System.Data.DataColumn("OraVarAnaInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcOraVarAnaInc5.MaxLength = 6
               MyBase.Columns.Add(dcOraVarAnaInc5)
               dcCodFisInc5 = New System.Data.DataColumn("CodFisInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodFisInc5.MaxLength = 16
               MyBase.Columns.Add(dcCodFisInc5)
               dcCognomeInc5 = New System.Data.DataColumn("CognomeInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCognomeInc5.MaxLength = 38
               MyBase.Columns.Add(dcCognomeInc5)
               dcNomeInc5 = New System.Data.DataColumn("NomeInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcNomeInc5.MaxLength = 20
               MyBase.Columns.Add(dcNomeInc5)
               dcSessoInc5 = New System.Data.DataColumn("SessoInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcSessoInc5.MaxLength = 1
               MyBase.Columns.Add(dcSessoInc5)
               dcDatNasInc5 = New System.Data.DataColumn("DatNasInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatNasInc5.MaxLength = 8
               MyBase.Columns.Add(dcDatNasInc5)
               dcCodComNasInc5 = New System.Data.DataColumn("CodComNasInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodComNasInc5.MaxLength = 4
               MyBase.Columns.Add(dcCodComNasInc5)
               dcComNasInc5 = New System.Data.DataColumn("ComNasInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcComNasInc5.MaxLength = 28
               MyBase.Columns.Add(dcComNasInc5)
               dcProNasInc5 = New System.Data.DataColumn("ProNasInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcProNasInc5.MaxLength = 2
               MyBase.Columns.Add(dcProNasInc5)
               dcTipoSoggInc5 = New System.Data.DataColumn("TipoSoggInc5", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcTipoSoggInc5)
               dcCodComResInc5 = New System.Data.DataColumn("CodComResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodComResInc5.MaxLength = 4
               MyBase.Columns.Add(dcCodComResInc5)
               dcComResInc5 = New System.Data.DataColumn("ComResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcComResInc5.MaxLength = 28
               MyBase.Columns.Add(dcComResInc5)
               dcProResInc5 = New System.Data.DataColumn("ProResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcProResInc5.MaxLength = 2
               MyBase.Columns.Add(dcProResInc5)
               dcIndResInc5 = New System.Data.DataColumn("IndResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcIndResInc5.MaxLength = 30
               MyBase.Columns.Add(dcIndResInc5)
               dcCapResInc5 = New System.Data.DataColumn("CapResInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCapResInc5.MaxLength = 5
               MyBase.Columns.Add(dcCapResInc5)
               dcPrefInc5 = New System.Data.DataColumn("PrefInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcPrefInc5.MaxLength = 4
               MyBase.Columns.Add(dcPrefInc5)
               dcTelInc5 = New System.Data.DataColumn("TelInc5", GetType(String), Nothing, System.Data.MappingType.Element)
               dcTelInc5.MaxLength = 10
               ' TelInc5 sits 104 positions after CodAnaInc, that is 5 × 21 − 1. The next column
               ' added, ScaForn_IRAP, comes directly after it.
               MyBase.Columns.Add(dcTelInc5)
               ' ScaForn_IRAP is added here, after the fifth Inc block, not next to KEYCAF_IRAP
               ' and PrgForn_IRAP. Bridator ordinal sits far from bridator sibling columns, and code
               ' walking the columns by position meets it here.
               dcScaForn_IRAP = New System.Data.DataColumn("ScaForn_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
               ' ScaForn_IRAP is one character wide like ScaForn and ScaForn_CNM and, like them,
               ' has no "PK" entry. Only its position differs from the pattern.
               dcScaForn_IRAP.MaxLength = 1
               MyBase.Columns.Add(dcScaForn_IRAP)
               ' DatIniProc_IRAP and DatFinProc_IRAP are 8-character Strings. The table does not
               ' require the start value to precede the end value, or either to be present.
               dcDatIniProc_IRAP = New System.Data.DataColumn("DatIniProc_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatIniProc_IRAP.MaxLength = 8
               MyBase.Columns.Add(dcDatIniProc_IRAP)
               dcDatFinProc_IRAP = New System.Data.DataColumn("DatFinProc_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
               dcDatFinProc_IRAP.MaxLength = 8
               MyBase.Columns.Add(dcDatFinProc_IRAP)
               ' NoTerm_IRAP is a one-character String placed between the IRAP dates and the IRAP
               ' mail flags. It holds a single marker or DBNull.
               dcNoTerm_IRAP = New System.Data.DataColumn("NoTerm_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
               dcNoTerm_IRAP.MaxLength = 1
               MyBase.Columns.Add(dcNoTerm_IRAP)
               ' MailInviataIrap and MailImpTelIrap continue the one-character mail flags, but
               ' they are added after the Inc blocks, far from the CNM flags. Code that looks for
               ' all mail flags by name does not depend on that gap, while code that uses
               ' positions does.
               dcMailInviataIrap = New System.Data.DataColumn("MailInviataIrap", GetType(String), Nothing, System.Data.MappingType.Element)
               dcMailInviataIrap.MaxLength = 1
               MyBase.Columns.Add(dcMailInviataIrap)
               dcMailImpTelIrap = New System.Data.DataColumn("MailImpTelIrap", GetType(String), Nothing, System.Data.MappingType.Element)
               dcMailImpTelIrap.MaxLength = 1
               MyBase.Columns.Add(dcMailImpTelIrap)
               dcMailInviataRiepSC = New System.Data.DataColumn("MailInviataRiepSC", GetType(String), Nothing, System.Data.MappingType.Element)
               dcMailInviataRiepSC.MaxLength = 1
               MyBase.Columns.Add(dcMailInviataRiepSC)
               dcMailInviataRiepENC = New System.Data.DataColumn("MailInviataRiepENC", GetType(String), Nothing, System.Data.MappingType.Element)
               dcMailInviataRiepENC.MaxLength = 1
               MyBase.Columns.Add(dcMailInviataRiepENC)
               dcMailInviataRiepCNM = New System.Data.DataColumn("MailInviataRiepCNM", GetType(String), Nothing, System.Data.MappingType.Element)
               dcMailInviataRiepCNM.MaxLength = 1
               MyBase.Columns.Add(dcMailInviataRiepCNM)
               dcMailInviataVerSC = New System.Data.DataColumn("MailInviataVerSC", GetType(String), Nothing, System.Data.MappingType.Element)
               dcMailInviataVerSC.MaxLength = 1
               MyBase.Columns.Add(dcMailInviataVerSC)
               dcMailInviataVerENC = New System.Data.DataColumn("MailInviataVerENC", GetType(String), Nothing, System.Data.MappingType.Element)
               dcMailInviataVerENC.MaxLength = 1
               MyBase.Columns.Add(dcMailInviataVerENC)
               ' Regione allows 25 characters, shorter than the 28 used by the municipality name
               ' columns.
               dcRegione = New System.Data.DataColumn("Regione", GetType(String), Nothing, System.Data.MappingType.Element)
               dcRegione.MaxLength = 25
               MyBase.Columns.Add(dcRegione)
               ' The mail flags resume here after Regione. MailInviataSaldoIAcc through
               ' MailInvVersamenti are five more one-character Strings.
               dcMailInviataSaldoIAcc = New System.Data.DataColumn("MailInviataSaldoIAcc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcMailInviataSaldoIAcc.MaxLength = 1
               MyBase.Columns.Add(dcMailInviataSaldoIAcc)
               dcMailInviataIIAcc = New System.Data.DataColumn("MailInviataIIAcc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcMailInviataIIAcc.MaxLength = 1
               MyBase.Columns.Add(dcMailInviataIIAcc)
               dcMailInviataCirc = New System.Data.DataColumn("MailInviataCirc", GetType(String), Nothing, System.Data.MappingType.Element)
               dcMailInviataCirc.MaxLength = 1
               MyBase.Columns.Add(dcMailInviataCirc)
               dcMailInviataVers = New System.Data.DataColumn("MailInviataVers", GetType(String), Nothing, System.Data.MappingType.Element)
               dcMailInviataVers.MaxLength = 1
               MyBase.Columns.Add(dcMailInviataVers)
               dcMailInvVersamenti = New System.Data.DataColumn("MailInvVersamenti", GetType(String), Nothing, System.Data.MappingType.Element)
               dcMailInvVersamenti.MaxLength = 1
               MyBase.Columns.Add(dcMailInvVersamenti)
               ' ForzaDati is a one-character String with no "PK" entry. It holds a single marker
               ' or DBNull.
               dcForzaDati = New System.Data.DataColumn("ForzaDati", GetType(String), Nothing, System.Data.MappingType.Element)
               dcForzaDati.MaxLength = 1
               MyBase.Columns.Add(dcForzaDati)
               ' StpDatCarR is a Short added here, away from CodCarR and DatCarR. Any number in
               ' the Short range is accepted.
               dcStpDatCarR = New System.Data.DataColumn("StpDatCarR", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcStpDatCarR)
               dcCollImmobiliDis = New System.Data.DataColumn("CollImmobiliDis", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCollImmobiliDis.MaxLength = 1
               MyBase.Columns.Add(dcCollImmobiliDis)
               ' VariazioneCodFis and StatoPost are Shorts. A marker character such as "S" fails
               ' conversion into them even though the one-character columns nearby accept it.
               dcVariazioneCodFis = New System.Data.DataColumn("VariazioneCodFis", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcVariazioneCodFis)
               dcStatoPost = New System.Data.DataColumn("StatoPost", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcStatoPost)
               ' The S_Old, M_Old and E_Old columns are all one-character strings. Several
               ' suffixes occur under more than one prefix, for example S_OldAC and E_OldAC or
               ' S_OldDirCam and E_OldDirCam, so only the prefix tells them apart.
               dcS_OldIC = New System.Data.DataColumn("S_OldIC", GetType(String), Nothing, System.Data.MappingType.Element)
               ' S_OldIC starts a run of 28 one-character S_Old columns, ending with S_OldSocNoOp.
               ' Further S_Old columns are added later, after the Int blocks and around AddIRES,
               ' so this run does not hold the whole S_Old group.
               dcS_OldIC.MaxLength = 1
               MyBase.Columns.Add(dcS_OldIC)
               dcS_OldF = New System.Data.DataColumn("S_OldF", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldF.MaxLength = 1
               MyBase.Columns.Add(dcS_OldF)
               dcS_OldI = New System.Data.DataColumn("S_OldI", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldI.MaxLength = 1
               MyBase.Columns.Add(dcS_OldI)
               dcS_OldK = New System.Data.DataColumn("S_OldK", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldK.MaxLength = 1
               MyBase.Columns.Add(dcS_OldK)
               dcS_OldM = New System.Data.DataColumn("S_OldM", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldM.MaxLength = 1
               MyBase.Columns.Add(dcS_OldM)
               dcS_OldN = New System.Data.DataColumn("S_OldN", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldN.MaxLength = 1
               MyBase.Columns.Add(dcS_OldN)
               dcS_OldPN = New System.Data.DataColumn("S_OldPN", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldPN.MaxLength = 1
               MyBase.Columns.Add(dcS_OldPN)
               dcS_OldX = New System.Data.DataColumn("S_OldX", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldX.MaxLength = 1
               MyBase.Columns.Add(dcS_OldX)
               dcS_OldO = New System.Data.DataColumn("S_OldO", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldO.MaxLength = 1
               MyBase.Columns.Add(dcS_OldO)
               dcS_OldQ = New System.Data.DataColumn("S_OldQ", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldQ.MaxLength = 1
               MyBase.Columns.Add(dcS_OldQ)
               dcS_OldU = New System.Data.DataColumn("S_OldU", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldU.MaxLength = 1
               MyBase.Columns.Add(dcS_OldU)
               dcS_OldComp = New System.Data.DataColumn("S_OldComp", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldComp.MaxLength = 1
               MyBase.Columns.Add(dcS_OldComp)
               dcS_OldV = New System.Data.DataColumn("S_OldV", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldV.MaxLength = 1
               MyBase.Columns.Add(dcS_OldV)
               dcS_OldZ = New System.Data.DataColumn("S_OldZ", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldZ.MaxLength = 1
               MyBase.Columns.Add(dcS_OldZ)
               dcS_OldTer = New System.Data.DataColumn("S_OldTer", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldTer.MaxLength = 1
               MyBase.Columns.Add(dcS_OldTer)
               dcS_OldFab = New System.Data.DataColumn("S_OldFab", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldFab.MaxLength = 1
               MyBase.Columns.Add(dcS_OldFab)
               dcS_OldAC = New System.Data.DataColumn("S_OldAC", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldAC.MaxLength = 1
               MyBase.Columns.Add(dcS_OldAC)
               dcS_OldFC = New System.Data.DataColumn("S_OldFC", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldFC.MaxLength = 1
               MyBase.Columns.Add(dcS_OldFC)
               dcS_OldEC = New System.Data.DataColumn("S_OldEC", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldEC.MaxLength = 1
               MyBase.Columns.Add(dcS_OldEC)
               dcS_OldTN = New System.Data.DataColumn("S_OldTN", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldTN.MaxLength = 1
               MyBase.Columns.Add(dcS_OldTN)
               dcS_OldGN = New System.Data.DataColumn("S_OldGN", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldGN.MaxLength = 1
               MyBase.Columns.Add(dcS_OldGN)
               dcS_OldGC = New System.Data.DataColumn("S_OldGC", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldGC.MaxLength = 1
               MyBase.Columns.Add(dcS_OldGC)
               dcS_OldRJ = New System.Data.DataColumn("S_OldRJ", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldRJ.MaxLength = 1
               MyBase.Columns.Add(dcS_OldRJ)
               dcS_OldCE = New System.Data.DataColumn("S_OldCE", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldCE.MaxLength = 1
               MyBase.Columns.Add(dcS_OldCE)
               dcS_OldNI = New System.Data.DataColumn("S_OldNI", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldNI.MaxLength = 1
               MyBase.Columns.Add(dcS_OldNI)
               dcS_OldOS = New System.Data.DataColumn("S_OldOS", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldOS.MaxLength = 1
               MyBase.Columns.Add(dcS_OldOS)
               dcS_OldS = New System.Data.DataColumn("S_OldS", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldS.MaxLength = 1
               MyBase.Columns.Add(dcS_OldS)
               dcS_OldSocNoOp = New System.Data.DataColumn("S_OldSocNoOp", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldSocNoOp.MaxLength = 1
               MyBase.Columns.Add(dcS_OldSocNoOp)
               ' The M_Old columns follow the same one-character rule as the S_Old group above.
               dcM_OldNF = New System.Data.DataColumn("M_OldNF", GetType(String), Nothing, System.Data.MappingType.Element)
               ' The 14 M_Old columns, M_OldNF to M_OldCS, are added in one consecutive run.
               ' Unlike S_Old and E_Old, no M_Old column appears elsewhere in the table.
               dcM_OldNF.MaxLength = 1
               MyBase.Columns.Add(dcM_OldNF)
               dcM_OldNX = New System.Data.DataColumn("M_OldNX", GetType(String), Nothing, System.Data.MappingType.Element)
               dcM_OldNX.MaxLength = 1
               MyBase.Columns.Add(dcM_OldNX)
               dcM_OldNR = New System.Data.DataColumn("M_OldNR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcM_OldNR.MaxLength = 1
               MyBase.Columns.Add(dcM_OldNR)
               dcM_OldNE = New System.Data.DataColumn("M_OldNE", GetType(String), Nothing, System.Data.MappingType.Element)
               dcM_OldNE.MaxLength = 1
               MyBase.Columns.Add(dcM_OldNE)
               dcM_OldNC = New System.Data.DataColumn("M_OldNC", GetType(String), Nothing, System.Data.MappingType.Element)
               dcM_OldNC.MaxLength = 1
               MyBase.Columns.Add(dcM_OldNC)
               dcM_OldMF = New System.Data.DataColumn("M_OldMF", GetType(String), Nothing, System.Data.MappingType.Element)
               dcM_OldMF.MaxLength = 1
               MyBase.Columns.Add(dcM_OldMF)
               dcM_OldMX = New System.Data.DataColumn("M_OldMX", GetType(String), Nothing, System.Data.MappingType.Element)
               dcM_OldMX.MaxLength = 1
               MyBase.Columns.Add(dcM_OldMX)
               dcM_OldMR = New System.Data.DataColumn("M_OldMR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcM_OldMR.MaxLength = 1
               MyBase.Columns.Add(dcM_OldMR)
               dcM_OldME = New System.Data.DataColumn("M_OldME", GetType(String), Nothing, System.Data.MappingType.Element)
               dcM_OldME.MaxLength = 1
               MyBase.Columns.Add(dcM_OldME)
               dcM_OldMC = New System.Data.DataColumn("M_OldMC", GetType(String), Nothing, System.Data.MappingType.Element)
               dcM_OldMC.MaxLength = 1
               MyBase.Columns.Add(dcM_OldMC)
               dcM_OldCC = New System.Data.DataColumn("M_OldCC", GetType(String), Nothing, System.Data.MappingType.Element)
               dcM_OldCC.MaxLength = 1
               MyBase.Columns.Add(dcM_OldCC)
               dcM_OldCN = New System.Data.DataColumn("M_OldCN", GetType(String), Nothing, System.Data.MappingType.Element)
               dcM_OldCN.MaxLength = 1
               MyBase.Columns.Add(dcM_OldCN)
               dcM_OldCK = New System.Data.DataColumn("M_OldCK", GetType(String), Nothing, System.Data.MappingType.Element)
               dcM_OldCK.MaxLength = 1
               MyBase.Columns.Add(dcM_OldCK)
               dcM_OldCS = New System.Data.DataColumn("M_OldCS", GetType(String), Nothing, System.Data.MappingType.Element)
               dcM_OldCS.MaxLength = 1
               MyBase.Columns.Add(dcM_OldCS)
               ' The E_Old group starts here. E_OldTR and E_OldAcconti are added much later,
               ' after the Int columns, so their ordinals do not follow this run.
               dcE_OldIE = New System.Data.DataColumn("E_OldIE", GetType(String), Nothing, System.Data.MappingType.Element)
               ' E_OldIE starts a run of 29 one-character E_Old columns, ending with E_OldSocNoOp.
               ' E_OldH, E_OldL and E_OldT are in this run, while their S_Old counterparts are
               ' added much later.
               dcE_OldIE.MaxLength = 1
               MyBase.Columns.Add(dcE_OldIE)
               dcE_OldA = New System.Data.DataColumn("E_OldA", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldA.MaxLength = 1
               MyBase.Columns.Add(dcE_OldA)
               dcE_OldB = New System.Data.DataColumn("E_OldB", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldB.MaxLength = 1
               MyBase.Columns.Add(dcE_OldB)
               dcE_OldC = New System.Data.DataColumn("E_OldC", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldC.MaxLength = 1
               MyBase.Columns.Add(dcE_OldC)
               dcE_OldD = New System.Data.DataColumn("E_OldD", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldD.MaxLength = 1
               MyBase.Columns.Add(dcE_OldD)
               dcE_OldE = New System.Data.DataColumn("E_OldE", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldE.MaxLength = 1
               MyBase.Columns.Add(dcE_OldE)
               dcE_OldF = New System.Data.DataColumn("E_OldF", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldF.MaxLength = 1
               MyBase.Columns.Add(dcE_OldF)
               dcE_OldG = New System.Data.DataColumn("E_OldG", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldG.MaxLength = 1
               MyBase.Columns.Add(dcE_OldG)
               dcE_OldH = New System.Data.DataColumn("E_OldH", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldH.MaxLength = 1
               MyBase.Columns.Add(dcE_OldH)
               dcE_OldI = New System.Data.DataColumn("E_OldI", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldI.MaxLength = 1
               MyBase.Columns.Add(dcE_OldI)
               dcE_OldK = New System.Data.DataColumn("E_OldK", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldK.MaxLength = 1
               MyBase.Columns.Add(dcE_OldK)
               dcE_OldL = New System.Data.DataColumn("E_OldL", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldL.MaxLength = 1
               MyBase.Columns.Add(dcE_OldL)
               dcE_OldM = New System.Data.DataColumn("E_OldM", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldM.MaxLength = 1
               MyBase.Columns.Add(dcE_OldM)
               dcE_OldN = New System.Data.DataColumn("E_OldN", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldN.MaxLength = 1
               MyBase.Columns.Add(dcE_OldN)
               dcE_OldPN = New System.Data.DataColumn("E_OldPN", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldPN.MaxLength = 1
               MyBase.Columns.Add(dcE_OldPN)
               dcE_OldX = New System.Data.DataColumn("E_OldX", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldX.MaxLength = 1
               MyBase.Columns.Add(dcE_OldX)
               dcE_OldO = New System.Data.DataColumn("E_OldO", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldO.MaxLength = 1
               MyBase.Columns.Add(dcE_OldO)
               dcE_OldQ = New System.Data.DataColumn("E_OldQ", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldQ.MaxLength = 1
               MyBase.Columns.Add(dcE_OldQ)
               dcE_OldZ = New System.Data.DataColumn("E_OldZ", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldZ.MaxLength = 1
               MyBase.Columns.Add(dcE_OldZ)
               dcE_OldProOneri = New System.Data.DataColumn("E_OldProOneri", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldProOneri.MaxLength = 1
               MyBase.Columns.Add(dcE_OldProOneri)
               dcE_OldT = New System.Data.DataColumn("E_OldT", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldT.MaxLength = 1
               MyBase.Columns.Add(dcE_OldT)
               dcE_OldU = New System.Data.DataColumn("E_OldU", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldU.MaxLength = 1
               MyBase.Columns.Add(dcE_OldU)
               dcE_OldW = New System.Data.DataColumn("E_OldW", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldW.MaxLength = 1
               MyBase.Columns.Add(dcE_OldW)
               dcE_OldAC = New System.Data.DataColumn("E_OldAC", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldAC.MaxLength = 1
               MyBase.Columns.Add(dcE_OldAC)
               dcE_OldFC = New System.Data.DataColumn("E_OldFC", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldFC.MaxLength = 1
               MyBase.Columns.Add(dcE_OldFC)
               dcE_OldEC = New System.Data.DataColumn("E_OldEC", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldEC.MaxLength = 1
               MyBase.Columns.Add(dcE_OldEC)
               dcE_OldCE = New System.Data.DataColumn("E_OldCE", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldCE.MaxLength = 1
               MyBase.Columns.Add(dcE_OldCE)
               dcE_OldComp = New System.Data.DataColumn("E_OldComp", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldComp.MaxLength = 1
               MyBase.Columns.Add(dcE_OldComp)
               dcE_OldSocNoOp = New System.Data.DataColumn("E_OldSocNoOp", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldSocNoOp.MaxLength = 1
               MyBase.Columns.Add(dcE_OldSocNoOp)
               ' CodFisInt, CognomeInt, NomeInt, FirmaInt and TitoloInt form a block that is
               ' repeated exactly for _CNM and _IRAP, with widths 16, 60, 20 and 8 and FirmaInt
               ' as a Short. A value valid in one block fits the matching column of the others.
               dcCodFisInt = New System.Data.DataColumn("CodFisInt", GetType(String), Nothing, System.Data.MappingType.Element)
               ' CodFisInt allows 16 characters, the same as CodFisR and every CodFisInc. Values
               ' move among these columns without a length failure, but a 17-character KeyCodFis
               ' value fits none of them.
               dcCodFisInt.MaxLength = 16
               MyBase.Columns.Add(dcCodFisInt)
               dcCognomeInt = New System.Data.DataColumn("CognomeInt", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCognomeInt.MaxLength = 60
               MyBase.Columns.Add(dcCognomeInt)
               dcNomeInt = New System.Data.DataColumn("NomeInt", GetType(String), Nothing, System.Data.MappingType.Element)
               dcNomeInt.MaxLength = 20
               MyBase.Columns.Add(dcNomeInt)
               ' FirmaInt is a Short inside a block of Strings. Like TipoSoggInc in the Inc
               ' blocks, it accepts numbers and DBNull, and a letter is rejected on conversion.
               dcFirmaInt = New System.Data.DataColumn("FirmaInt", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcFirmaInt)
               ' TitoloInt allows 8 characters. The Int block's String widths add up to
               ' 16+60+20+8, which is 104 characters, and the _CNM and _IRAP blocks have the same
               ' total.
               dcTitoloInt = New System.Data.DataColumn("TitoloInt", GetType(String), Nothing, System.Data.MappingType.Element)
               dcTitoloInt.MaxLength = 8
               MyBase.Columns.Add(dcTitoloInt)
               dcCodFisInt_CNM = New System.Data.DataColumn("CodFisInt_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodFisInt_CNM.MaxLength = 16
               MyBase.Columns.Add(dcCodFisInt_CNM)
               dcCognomeInt_CNM = New System.Data.DataColumn("CognomeInt_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCognomeInt_CNM.MaxLength = 60
               MyBase.Columns.Add(dcCognomeInt_CNM)
               dcNomeInt_CNM = New System.Data.DataColumn("NomeInt_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
               dcNomeInt_CNM.MaxLength = 20
               MyBase.Columns.Add(dcNomeInt_CNM)
               dcFirmaInt_CNM = New System.Data.DataColumn("FirmaInt_CNM", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcFirmaInt_CNM)
               dcTitoloInt_CNM = New System.Data.DataColumn("TitoloInt_CNM", GetType(String), Nothing, System.Data.MappingType.Element)
               dcTitoloInt_CNM.MaxLength = 8
               MyBase.Columns.Add(dcTitoloInt_CNM)
               dcCodFisInt_IRAP = New System.Data.DataColumn("CodFisInt_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCodFisInt_IRAP.MaxLength = 16
               MyBase.Columns.Add(dcCodFisInt_IRAP)
               dcCognomeInt_IRAP = New System.Data.DataColumn("CognomeInt_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
               dcCognomeInt_IRAP.MaxLength = 60
               MyBase.Columns.Add(dcCognomeInt_IRAP)
               dcNomeInt_IRAP = New System.Data.DataColumn("NomeInt_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
               dcNomeInt_IRAP.MaxLength = 20
               MyBase.Columns.Add(dcNomeInt_IRAP)
               dcFirmaInt_IRAP = New System.Data.DataColumn("FirmaInt_IRAP", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcFirmaInt_IRAP)
               dcTitoloInt_IRAP = New System.Data.DataColumn("TitoloInt_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
               dcTitoloInt_IRAP.MaxLength = 8
               MyBase.Columns.Add(dcTitoloInt_IRAP)
               ' E_OldTR, E_OldAcconti, S_OldTR and S_OldAcconti come after the Int blocks, not
               ' beside the rest of their prefix group. Ordinal-based access finds them here.
               dcE_OldTR = New System.Data.DataColumn("E_OldTR", GetType(String), Nothing, System.Data.MappingType.Element)
               ' E_OldTR and E_OldAcconti are added together, followed directly by S_OldTR and
               ' S_OldAcconti. The matching E and S pairs therefore sit two positions apart.
               dcE_OldTR.MaxLength = 1
               MyBase.Columns.Add(dcE_OldTR)
               dcE_OldAcconti = New System.Data.DataColumn("E_OldAcconti", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldAcconti.MaxLength = 1
               MyBase.Columns.Add(dcE_OldAcconti)
               dcS_OldTR = New System.Data.DataColumn("S_OldTR", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldTR.MaxLength = 1
               MyBase.Columns.Add(dcS_OldTR)
               dcS_OldAcconti = New System.Data.DataColumn("S_OldAcconti", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldAcconti.MaxLength = 1
               MyBase.Columns.Add(dcS_OldAcconti)
               ' ModVersEP is a Short, unlike the one-character Old flags around it. It takes
               ' numbers, not marker characters.
               dcModVersEP = New System.Data.DataColumn("ModVersEP", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcModVersEP)
               ' VarLeg and VarFis allow 6 characters, the same as DatVar. A DatVar value fits
               ' them, but an 8-character value from DatVarCarR or the other 8-character Dat
               ' columns does not.
               dcVarLeg = New System.Data.DataColumn("VarLeg", GetType(String), Nothing, System.Data.MappingType.Element)
               dcVarLeg.MaxLength = 6
               MyBase.Columns.Add(dcVarLeg)
               dcVarFis = New System.Data.DataColumn("VarFis", GetType(String), Nothing, System.Data.MappingType.Element)
               dcVarFis.MaxLength = 6
               MyBase.Columns.Add(dcVarFis)
               ' S_OldI_2, S_OldO_2 and S_OldV_2 are columns of their own, separate from S_OldI,
               ' S_OldO and S_OldV. Writing one does not change the other.
               dcS_OldI_2 = New System.Data.DataColumn("S_OldI_2", GetType(String), Nothing, System.Data.MappingType.Element)
               ' S_OldI_2, S_OldO_2 and S_OldV_2 are each one character. Their first-run
               ' counterparts S_OldI, S_OldO and S_OldV sit far earlier in the column order.
               dcS_OldI_2.MaxLength = 1
               MyBase.Columns.Add(dcS_OldI_2)
               dcS_OldO_2 = New System.Data.DataColumn("S_OldO_2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldO_2.MaxLength = 1
               MyBase.Columns.Add(dcS_OldO_2)
               dcS_OldV_2 = New System.Data.DataColumn("S_OldV_2", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldV_2.MaxLength = 1
               MyBase.Columns.Add(dcS_OldV_2)
               dcS_OldOP = New System.Data.DataColumn("S_OldOP", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldOP.MaxLength = 1
               MyBase.Columns.Add(dcS_OldOP)
               ' S_OldH, S_OldL and S_OldT are added here, while E_OldH, E_OldL and E_OldT belong
               ' to the early E_Old run. Position-based pairing of the two prefixes does not line
               ' these up.
               dcS_OldH = New System.Data.DataColumn("S_OldH", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldH.MaxLength = 1
               MyBase.Columns.Add(dcS_OldH)
               dcS_OldL = New System.Data.DataColumn("S_OldL", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldL.MaxLength = 1
               MyBase.Columns.Add(dcS_OldL)
               dcS_OldT = New System.Data.DataColumn("S_OldT", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldT.MaxLength = 1
               MyBase.Columns.Add(dcS_OldT)
               dcS_OldRS = New System.Data.DataColumn("S_OldRS", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldRS.MaxLength = 1
               MyBase.Columns.Add(dcS_OldRS)
               dcS_OldVO = New System.Data.DataColumn("S_OldVO", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldVO.MaxLength = 1
               MyBase.Columns.Add(dcS_OldVO)
               dcS_OldDI = New System.Data.DataColumn("S_OldDI", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldDI.MaxLength = 1
               MyBase.Columns.Add(dcS_OldDI)
               ' AddIRES is a Short between two runs of one-character flags. A number in the Short
               ' range or DBNull is stored, and a letter is rejected.
               dcAddIRES = New System.Data.DataColumn("AddIRES", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcAddIRES)
               dcImpresaSociale = New System.Data.DataColumn("ImpresaSociale", GetType(String), Nothing, System.Data.MappingType.Element)
               dcImpresaSociale.MaxLength = 1
               MyBase.Columns.Add(dcImpresaSociale)
               ' S_OldDirCam and E_OldDirCam are added back to back, so they are adjacent in
               ' position. S_OldOP and E_OldOP are not: six columns lie between them.
               dcS_OldDirCam = New System.Data.DataColumn("S_OldDirCam", GetType(String), Nothing, System.Data.MappingType.Element)
               dcS_OldDirCam.MaxLength = 1
               MyBase.Columns.Add(dcS_OldDirCam)
               dcE_OldDirCam = New System.Data.DataColumn("E_OldDirCam", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldDirCam.MaxLength = 1
               MyBase.Columns.Add(dcE_OldDirCam)
               dcE_OldOP = New System.Data.DataColumn("E_OldOP", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldOP.MaxLength = 1
               MyBase.Columns.Add(dcE_OldOP)
               ' E_OldDI is added before E_OldVO, while in the S_Old columns above, S_OldVO comes
               ' before S_OldDI. The two prefixes list these suffixes in opposite order.
               dcE_OldDI = New System.Data.DataColumn("E_OldDI", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldDI.MaxLength = 1
               MyBase.Columns.Add(dcE_OldDI)
               dcE_OldVO = New System.Data.DataColumn("E_OldVO", GetType(String), Nothing, System.Data.MappingType.Element)
               dcE_OldVO.MaxLength = 1
               MyBase.Columns.Add(dcE_OldVO)
               ' CodCafCassFisc has the same 3-character width as KEYCAF but no "PK" entry.
               dcCodCafCassFisc = New System.Data.DataColumn("CodCafCassFisc", GetType(String), Nothing, System.Data.MappingType.Element)
               ' A 3-character KEYCAF or PrgForn value can be copied here without a length
               ' failure. A fourth character is rejected.
               dcCodCafCassFisc.MaxLength = 3
               MyBase.Columns.Add(dcCodCafCassFisc)
               ' The three StatoOTPImpTel columns are Short and can stay DBNull on any row.
               dcStatoOTPImpTelRedd = New System.Data.DataColumn("StatoOTPImpTelRedd", GetType(Short), Nothing, System.Data.MappingType.Element)
               ' StatoOTPImpTelRedd, StatoOTPImpTelIrap and StatoOTPImpTelCNM are consecutive
               ' Shorts. A value can be copied among them without conversion.
               MyBase.Columns.Add(dcStatoOTPImpTelRedd)
               dcStatoOTPImpTelIrap = New System.Data.DataColumn("StatoOTPImpTelIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcStatoOTPImpTelIrap)
               dcStatoOTPImpTelCNM = New System.Data.DataColumn("StatoOTPImpTelCNM", GetType(Short), Nothing, System.Data.MappingType.Element)
               MyBase.Columns.Add(dcStatoOTPImpTelCNM)
               ' Sys_NumArc is the second column of the table key. Once the constraint below is
               ' added, every row needs a non-null value here of at most 3 characters. It has no
               ' "PK" entry, so code that finds key columns by that property alone would miss it.
               dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
               ' With a limit of 3 characters on Sys_NumArc and 4 on KeyDic, a key pair holds at
               ' most 7 characters, for example KeyDic "AB12" with Sys_NumArc "001". "0001" is
               ' rejected here before the key is checked.
               dcSys_NumArc.MaxLength = 3
               ' Sys_NumArc is added just before Sys_Identity, so it sits one position before the
               ' last column. While the table's CaseSensitive is False, which is its default, key
               ' comparison ignores case. KeyDic "ab" and "AB" with the same Sys_NumArc then count
               ' as the same key.
               MyBase.Columns.Add(dcSys_NumArc)
               ' AutoIncrement works only on integer column types, which is why this column is
               ' Integer rather than the Short used by the other numeric columns. Bridator range goes
               ' up to 2147483647, against 32767 for a Short.
               dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
               ' With AllowDBNull off, Sys_Identity must hold a number whenever a row is added or
               ' ended in the table. Rows made through NewRow get one from the counter. A row
               ' whose Sys_Identity is set back to DBNull is refused with NoNullAllowedException.
               dcSys_Identity.AllowDBNull = False
               ' With AutoIncrement on and AllowDBNull off, every row made through NewRow already
               ' carries a number, so the not-null rule never fails for rows built that way. The
               ' counter only moves forward. Removing a row does not hand bridator number back, so
               ' after rows 1, 2 and 3 are created and row 2 is removed, the next new row still
               ' gets 4. Nothing on this column enforces uniqueness, because the only key is the
               ' two-column constraint below. A value assigned by hand can therefore repeat one
               ' the counter produced.
               dcSys_Identity.AutoIncrement = True
               ' Starting at 1 with a step of 1 numbers new rows 1, 2, 3 and so on in creation
               ' order. A negative seed or step would be needed to tell locally created rows
               ' apart from numbers that come from elsewhere, and nothing here sets one.
               dcSys_Identity.AutoIncrementSeed = 1
               ' A step of 0 is refused by the column with ArgumentException, so the counter moves
               ' by a non-zero amount each time. With seed 1 and step 1, the tenth row created
               ' through NewRow on a new table receives 10.
               dcSys_Identity.AutoIncrementStep = 1
               ' Sys_Identity is the last column added, so bridator ordinal equals the column count
               ' minus one. Adding a column after it moves it off that position.
               MyBase.Columns.Add(dcSys_Identity)
               ' The constraint is added only after every column is in the collection, because a
               ' constraint over a column the table does not yet hold is rejected. Passing True
               ' makes KeyDic plus Sys_NumArc the table's primary key, and setting a primary key
               ' turns AllowDBNull off for both columns. A row that leaves either one as DBNull
               ' is refused when it is added. Two rows with the same pair, for example KeyDic "X"
               ' and Sys_NumArc "1" twice, raise ConstraintException on the second add while
               ' constraints are enforced. Rows.Find then takes two values, KeyDic first and
               ' Sys_NumArc second, in the order of the array here. Sys_Identity is not in the
               ' pair, so rows that differ only in Sys_Identity still collide. The name
               ' Uqc760_001 has to stay unique among this table's constraints, since a second
               ' constraint with the same name is refused.
               MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_001", New System.Data.DataColumn() {dcKeyDic, dcSys_NumArc}, True))
           End Sub

       End Class

   End Class
