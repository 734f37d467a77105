' Declares a nested partial table class, _760_178DataTable, inside the partial dataset class
' ds760_178; the table derives from DataTableBase and the dataset from DataSetBase. The table also
' takes on the IEnumerable contract, which lets For Each walk an instance. Its body here is only
' private DataColumn fields, named mostly by an S-prefixed section number plus a suffix. None of
' the fields is assigned in these declarations, so each holds Nothing until it is set. Fields of
' one section are often split across distant parts of the list, so search the whole class for a
' section's prefix before changing it.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml.Serialization

Partial Public Class ds760_178
    Inherits DataSetBase

#Region "_760_178DataTable"
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_178DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Like every field here, this starts as Nothing. Reading a member through it before it is
        ''' assigned raises a NullReferenceException.
        ''' </summary>
        Private dcFLAG As DataColumn

        ''' <summary>
        ''' FLAG and the three Chiave fields lead the list with no section number. Apart from them,
        ''' only the Filler fields and the three Sys_ fields near the end lack one.
        ''' </summary>
        Private dcChiavePadre As DataColumn

        Private dcChiaveCustom As DataColumn

        Private dcChiaveMov As DataColumn

        ''' <summary>
        ''' S1 has a second field, S1Art119. It is declared as the very last field of the class, not
        ''' beside S1_Quadro.
        ''' </summary>
        Private dcS1_Quadro As DataColumn

        Private dcS2PerdNoLim As DataColumn

        ''' <summary>
        ''' The list jumps from S2 to S10 here. S9's two fields, MisuraLim and MisuraPiena, are
        ''' declared near the end, after the Sys_ fields.
        ''' </summary>
        Private dcS10PresPer As DataColumn

        Private dcS10Lim As DataColumn

        ''' <summary>
        ''' S10 and S11 both start with PresPer. Their second fields differ, Lim for S10 and Piena
        ''' for S11, the same Lim/Piena split seen in S9's two field names.
        ''' </summary>
        Private dcS11PresPer As DataColumn

        Private dcS11Piena As DataColumn

        ''' <summary>
        ''' S12 has six fields: the Bar A, B and C trio, then Doc, then the CompPos and CompNeg
        ''' pair.
        ''' </summary>
        Private dcS12BarA As DataColumn

        Private dcS12BarB As DataColumn

        Private dcS12BarC As DataColumn

        Private dcS12Doc As DataColumn

        Private dcS12CompPos As DataColumn

        Private dcS12CompNeg As DataColumn

        ''' <summary>
        ''' Naming mixes styles: some sections use an underscore (S13_CodFis) and some do not
        ''' (S12Doc). Searching for the bare prefix, such as "S13", catches both, while "S13_" can
        ''' miss fields.
        ''' </summary>
        Private dcS13_CodFis As DataColumn

        Private dcS13_Ritenute As DataColumn

        ''' <summary>
        ''' S14 and S15 share one four-column layout: the c number runs 1 to 4, alternating Num and
        ''' Imp (c1Num, c2Imp, c3Num, c4Imp). S142 repeats the first pair, and S143 runs on to a
        ''' c5Imp with no c5Num.
        ''' </summary>
        Private dcS14_c1Num As DataColumn

        Private dcS14_c2Imp As DataColumn

        Private dcS14_c3Num As DataColumn

        Private dcS14_c4Imp As DataColumn

        Private dcS15_c1Num As DataColumn

        Private dcS15_c2Imp As DataColumn

        Private dcS15_c3Num As DataColumn

        Private dcS15_c4Imp As DataColumn

        ''' <summary>
        ''' S16 has three fields with no c numbering: Reddcompl, ImpRid and AccRid.
        ''' </summary>
        Private dcS16Reddcompl As DataColumn

        Private dcS16ImpRid As DataColumn

        Private dcS16AccRid As DataColumn

        ''' <summary>
        ''' S17 and S18 each pair a c1 field with a field named by the bare section (S17c1 with
        ''' S17). Both names exist side by side, so renaming one to the other would collide.
        ''' </summary>
        Private dcS17c1 As DataColumn

        Private dcS17 As DataColumn

        Private dcS18c1 As DataColumn

        Private dcS18 As DataColumn

        Private dcS19 As DataColumn

        Private dcS20 As DataColumn

        ''' <summary>
        ''' S21, S22 and S23 have the same shape: exactly six columns, c1 to c6, in order.
        ''' </summary>
        Private dcS21c1 As DataColumn

        Private dcS21c2 As DataColumn

        Private dcS21c3 As DataColumn

        Private dcS21c4 As DataColumn

        Private dcS21c5 As DataColumn

        Private dcS21c6 As DataColumn

        Private dcS22c1 As DataColumn

        Private dcS22c2 As DataColumn

        Private dcS22c3 As DataColumn

        Private dcS22c4 As DataColumn

        Private dcS22c5 As DataColumn

        Private dcS22c6 As DataColumn

        Private dcS23c1 As DataColumn

        Private dcS23c2 As DataColumn

        Private dcS23c3 As DataColumn

        Private dcS23c4 As DataColumn

        Private dcS23c5 As DataColumn

        Private dcS23c6 As DataColumn

        ''' <summary>
        ''' S24 through S47 are single fields with no suffix. S39 has no field, so the run goes from
        ''' S38 straight to S40.
        ''' </summary>
        Private dcS24 As DataColumn

        Private dcS25 As DataColumn

        Private dcS26 As DataColumn

        Private dcS27 As DataColumn

        Private dcS28 As DataColumn

        Private dcS29 As DataColumn

        Private dcS30 As DataColumn

        Private dcS31 As DataColumn

        Private dcS32 As DataColumn

        Private dcS33 As DataColumn

        Private dcS34 As DataColumn

        Private dcS35 As DataColumn

        Private dcS36 As DataColumn

        Private dcS37 As DataColumn

        Private dcS38 As DataColumn

        Private dcS40 As DataColumn

        Private dcS41 As DataColumn

        Private dcS42 As DataColumn

        Private dcS43 As DataColumn

        Private dcS44 As DataColumn

        Private dcS45 As DataColumn

        Private dcS46 As DataColumn

        Private dcS47 As DataColumn

        ''' <summary>
        ''' S48 has seven fields. Filler01 sits between CausaDisap and ImpRedd, and Filler02 between
        ''' ImpRedd and Irap, so these fillers fall inside the section rather than at its edges.
        ''' </summary>
        Private dcS48_Impegno As DataColumn

        Private dcS48_CausaEscl As DataColumn

        Private dcS48_CausaDisap As DataColumn

        Private dcFiller01 As DataColumn

        Private dcS48_ImpRedd As DataColumn

        Private dcFiller02 As DataColumn

        Private dcS48_Irap As DataColumn

        Private dcS48_IVA As DataColumn

        Private dcS48_CasiPar As DataColumn

        ''' <summary>
        ''' S49 to S54 carry only their c1 and c4 columns. S55 breaks that pattern with c2, c3 and
        ''' c5, so none of these sections is a full c1 to c5 run.
        ''' </summary>
        Private dcS49c1 As DataColumn

        Private dcS49c4 As DataColumn

        Private dcS50c1 As DataColumn

        Private dcS50c4 As DataColumn

        Private dcS51c1 As DataColumn

        Private dcS51c4 As DataColumn

        Private dcS52c1 As DataColumn

        Private dcS52c4 As DataColumn

        Private dcS53c1 As DataColumn

        Private dcS53c4 As DataColumn

        Private dcS54c1 As DataColumn

        Private dcS54c4 As DataColumn

        Private dcS55c2 As DataColumn

        Private dcS55c3 As DataColumn

        Private dcS55c5 As DataColumn

        ''' <summary>
        ''' S56 has three fields, Agev, VarAum and one named by the bare section; S57 follows as a
        ''' single field.
        ''' </summary>
        Private dcS56Agev As DataColumn

        Private dcS56VarAum As DataColumn

        Private dcS56 As DataColumn

        Private dcS57 As DataColumn

        ''' <summary>
        ''' S58 and S59 declare the same ten suffixes in the same order. There are four plain
        ''' fields, then one R1_ field (UtDistr), then five R2_ fields from SalIni to SalFin.
        ''' </summary>
        Private dcS58_Trasp As DataColumn

        Private dcS58_CodFisCont As DataColumn

        Private dcS58_Denom1 As DataColumn

        Private dcS58_SoggNoRes As DataColumn

        Private dcS58_R1_UtDistr As DataColumn

        Private dcS58_R2_SalIni As DataColumn

        Private dcS58_R2_ImpAppl As DataColumn

        Private dcS58_R2_Com6 As DataColumn

        Private dcS58_R2_Com7 As DataColumn

        Private dcS58_R2_SalFin As DataColumn

        Private dcS59_Trasp As DataColumn

        Private dcS59_CodFisCont As DataColumn

        Private dcS59_Denom1 As DataColumn

        Private dcS59_SoggNoRes As DataColumn

        Private dcS59_R1_UtDistr As DataColumn

        Private dcS59_R2_SalIni As DataColumn

        Private dcS59_R2_ImpAppl As DataColumn

        Private dcS59_R2_Com6 As DataColumn

        Private dcS59_R2_Com7 As DataColumn

        Private dcS59_R2_SalFin As DataColumn

        ''' <summary>
        ''' S60 has four fields. No S61 to S66 fields exist, and S67 follows with six fields,
        ''' beginning with Imp rather than CodFis.
        ''' </summary>
        Private dcS60_CodFis As DataColumn

        Private dcS60_Cod As DataColumn

        Private dcS60_Data As DataColumn

        Private dcS60_Imp As DataColumn

        Private dcS67_Imp As DataColumn

        Private dcS67_CodFis As DataColumn

        Private dcS67_NumRata As DataColumn

        Private dcS67_Rata As DataColumn

        Private dcS67_Cre As DataColumn

        Private dcS67_Quota As DataColumn

        ''' <summary>
        ''' S70 to S72 mirror S73 to S75 suffix for suffix, offset by three in the section number.
        ''' S70 and S73 hold CodFis, Perd_01 and Perd_Per; S71 and S74 hold ReddMin plus a bare
        ''' field; S72 and S75 hold PerdPre plus a bare field.
        ''' </summary>
        Private dcS70_CodFis As DataColumn

        Private dcS70_Perd_01 As DataColumn

        Private dcS70_Perd_Per As DataColumn

        Private dcS71_ReddMin As DataColumn

        Private dcS71 As DataColumn

        Private dcS72PerdPre As DataColumn

        Private dcS72 As DataColumn

        Private dcS73_CodFis As DataColumn

        Private dcS73_Perd_01 As DataColumn

        Private dcS73_Perd_Per As DataColumn

        Private dcS74_ReddMin As DataColumn

        Private dcS74 As DataColumn

        Private dcS75PerdPre As DataColumn

        Private dcS75 As DataColumn

        ''' <summary>
        ''' S76 has two Tot columns, Col1Tot and Col2Tot. No S77 or S78 fields exist, and S79 is one
        ''' field.
        ''' </summary>
        Private dcS76Col1Tot As DataColumn

        Private dcS76Col2Tot As DataColumn

        Private dcS79SpNewCostResiduo As DataColumn

        ''' <summary>
        ''' S80 has four fields. S81 and S82 then declare the same nine suffixes in the same order,
        ''' from Intestazione to DataVer.
        ''' </summary>
        Private dcS80_CodFis As DataColumn

        Private dcS80_FisEst As DataColumn

        Private dcS80_Denom1 As DataColumn

        Private dcS80_CodRapp As DataColumn

        Private dcS81_Intestazione As DataColumn

        Private dcS81_NumAbb As DataColumn

        Private dcS81_Com As DataColumn

        Private dcS81_Pro As DataColumn

        Private dcS81_CodCom As DataColumn

        Private dcS81_Ind As DataColumn

        Private dcS81_Cap As DataColumn

        Private dcS81_Categ As DataColumn

        Private dcS81_DataVer As DataColumn

        Private dcS82_Intestazione As DataColumn

        Private dcS82_NumAbb As DataColumn

        Private dcS82_Com As DataColumn

        Private dcS82_Pro As DataColumn

        Private dcS82_CodCom As DataColumn

        Private dcS82_Ind As DataColumn

        Private dcS82_Cap As DataColumn

        Private dcS82_Categ As DataColumn

        Private dcS82_DataVer As DataColumn

        ''' <summary>
        ''' S83Conservazione is the only S83 field in this part of the list. The nine DedAce fields
        ''' of S83A, from ResPrecDic to Riversato, are declared much later, between Filler19 and
        ''' S401Obbiettivo.
        ''' </summary>
        Private dcS83Conservazione As DataColumn

        ''' <summary>
        ''' S84 has seven fields here, and three more (Tuir84, RecACEInn, CodFis_c9) come after the
        ''' S9 fields near the end. S84CodFis and S84CodFis_c9 are separate columns.
        ''' </summary>
        Private dcS84CodFis As DataColumn

        Private dcS84RendAttr As DataColumn

        Private dcS84EccPregr As DataColumn

        Private dcS84RendTot As DataColumn

        Private dcS84Ecc As DataColumn

        Private dcS84EccRip As DataColumn

        Private dcS84CodEst As DataColumn

        ''' <summary>
        ''' S85 has three fields here: EccPre, c2 and a bare field. Two more, Tuir85 and AceInno,
        ''' are declared near the end beside S84's extras.
        ''' </summary>
        Private dcS85EccPre As DataColumn

        Private dcS85c2 As DataColumn

        Private dcS85 As DataColumn

        ''' <summary>
        ''' S86 to S91 use a CR_ infix and an upper-case C for the column number (C1, C2), unlike
        ''' the lower-case c elsewhere, so a case-sensitive search for "c1" misses them. S88 has
        ''' only its C2 column.
        ''' </summary>
        Private dcS86CR_AmmCompC1 As DataColumn

        Private dcS86CR_AmmCompC2 As DataColumn

        Private dcS87CR_PerditeC1 As DataColumn

        Private dcS87CR_PerditeC2 As DataColumn

        Private dcS88CR_DifferC2 As DataColumn

        Private dcS89CR_SvalC1 As DataColumn

        Private dcS89CR_SvalC2 As DataColumn

        Private dcS90CR_RisFinC1 As DataColumn

        Private dcS90CR_RisFinC2 As DataColumn

        Private dcS91CR_ValoreC1 As DataColumn

        Private dcS91CR_ValoreC2 As DataColumn

        ''' <summary>
        ''' S92 to S112 are mostly single fields. S93 and S112 each split into c1 and c2 with an
        ''' underscore before the c.
        ''' </summary>
        Private dcS92ImmImmat As DataColumn

        Private dcS93_c1FdoAmmort As DataColumn

        Private dcS93_c2ImmMat As DataColumn

        Private dcS94ImmFin As DataColumn

        Private dcS95Rimanenze As DataColumn

        Private dcS96CrClienti As DataColumn

        Private dcS97AltriCred As DataColumn

        Private dcS98AttFinNoImm As DataColumn

        Private dcS99DispLiq As DataColumn

        Private dcS100RatRiscAtt As DataColumn

        Private dcS101TotAttivo As DataColumn

        Private dcS102PN As DataColumn

        Private dcS103FdoRisc As DataColumn

        Private dcS104TFR As DataColumn

        Private dcS105DebEntro12 As DataColumn

        Private dcS106DebOltre12 As DataColumn

        Private dcS107DebFor As DataColumn

        Private dcS108AltriDeb As DataColumn

        Private dcS109RatRiscPass As DataColumn

        Private dcS110TotPassivo As DataColumn

        Private dcS111Ric As DataColumn

        Private dcS112_c1CostiDip As DataColumn

        Private dcS112_c2Costi As DataColumn

        ''' <summary>
        ''' After S112 the list jumps to S500 and only later returns to S129, so sections are not in
        ''' numeric order. S500 to S507 each declare the same eight suffixes: Anno, Periodo,
        ''' TotSpesa, SpesaMan, Detraz, RateAnn, RataN, ImpRata.
        ''' </summary>
        Private dcS500Anno As DataColumn

        Private dcS500Periodo As DataColumn

        Private dcS500TotSpesa As DataColumn

        Private dcS500SpesaMan As DataColumn

        Private dcS500Detraz As DataColumn

        Private dcS500RateAnn As DataColumn

        Private dcS500RataN As DataColumn

        Private dcS500ImpRata As DataColumn

        Private dcS501Anno As DataColumn

        Private dcS501Periodo As DataColumn

        Private dcS501TotSpesa As DataColumn

        Private dcS501SpesaMan As DataColumn

        Private dcS501Detraz As DataColumn

        Private dcS501RateAnn As DataColumn

        Private dcS501RataN As DataColumn

        Private dcS501ImpRata As DataColumn

        Private dcS502Anno As DataColumn

        Private dcS502Periodo As DataColumn

        Private dcS502TotSpesa As DataColumn

        Private dcS502SpesaMan As DataColumn

        Private dcS502Detraz As DataColumn

        Private dcS502RateAnn As DataColumn

        Private dcS502RataN As DataColumn

        Private dcS502ImpRata As DataColumn

        Private dcS503Anno As DataColumn

        Private dcS503Periodo As DataColumn

        Private dcS503TotSpesa As DataColumn

        Private dcS503SpesaMan As DataColumn

        Private dcS503Detraz As DataColumn

        Private dcS503RateAnn As DataColumn

        Private dcS503RataN As DataColumn

        Private dcS503ImpRata As DataColumn

        Private dcS504Anno As DataColumn

        Private dcS504Periodo As DataColumn

        Private dcS504TotSpesa As DataColumn

        Private dcS504SpesaMan As DataColumn

        Private dcS504Detraz As DataColumn

        Private dcS504RateAnn As DataColumn

        Private dcS504RataN As DataColumn

        Private dcS504ImpRata As DataColumn

        Private dcS505Anno As DataColumn

        Private dcS505Periodo As DataColumn

        Private dcS505TotSpesa As DataColumn

        Private dcS505SpesaMan As DataColumn

        Private dcS505Detraz As DataColumn

        Private dcS505RateAnn As DataColumn

        Private dcS505RataN As DataColumn

        Private dcS505ImpRata As DataColumn

        Private dcS506Anno As DataColumn

        Private dcS506Periodo As DataColumn

        Private dcS506TotSpesa As DataColumn

        Private dcS506SpesaMan As DataColumn

        Private dcS506Detraz As DataColumn

        Private dcS506RateAnn As DataColumn

        Private dcS506RataN As DataColumn

        Private dcS506ImpRata As DataColumn

        Private dcS507Anno As DataColumn

        Private dcS507Periodo As DataColumn

        Private dcS507TotSpesa As DataColumn

        Private dcS507SpesaMan As DataColumn

        Private dcS507Detraz As DataColumn

        Private dcS507RateAnn As DataColumn

        Private dcS507RataN As DataColumn

        Private dcS507ImpRata As DataColumn

        ''' <summary>
        ''' S508 uses the S500 set plus one extra field, _2A, placed between Periodo and TotSpesa,
        ''' for nine fields in all.
        ''' </summary>
        Private dcS508Anno As DataColumn

        Private dcS508Periodo As DataColumn

        Private dcS508_2A As DataColumn

        Private dcS508TotSpesa As DataColumn

        Private dcS508SpesaMan As DataColumn

        Private dcS508Detraz As DataColumn

        Private dcS508RateAnn As DataColumn

        Private dcS508RataN As DataColumn

        Private dcS508ImpRata As DataColumn

        ''' <summary>
        ''' S509 to S511 repeat the eight-suffix set. Each also has an Aliquota field declared near
        ''' the end, and S512 has one too.
        ''' </summary>
        Private dcS509Anno As DataColumn

        Private dcS509Periodo As DataColumn

        Private dcS509TotSpesa As DataColumn

        Private dcS509SpesaMan As DataColumn

        Private dcS509Detraz As DataColumn

        Private dcS509RateAnn As DataColumn

        Private dcS509RataN As DataColumn

        Private dcS509ImpRata As DataColumn

        Private dcS510Anno As DataColumn

        Private dcS510Periodo As DataColumn

        Private dcS510TotSpesa As DataColumn

        Private dcS510SpesaMan As DataColumn

        Private dcS510Detraz As DataColumn

        Private dcS510RateAnn As DataColumn

        Private dcS510RataN As DataColumn

        Private dcS510ImpRata As DataColumn

        Private dcS511Anno As DataColumn

        Private dcS511Periodo As DataColumn

        Private dcS511TotSpesa As DataColumn

        Private dcS511SpesaMan As DataColumn

        Private dcS511Detraz As DataColumn

        Private dcS511RateAnn As DataColumn

        Private dcS511RataN As DataColumn

        Private dcS511ImpRata As DataColumn

        ''' <summary>
        ''' S512 has seven fields here because it has no Periodo; its Aliquota is declared later
        ''' with the others.
        ''' </summary>
        Private dcS512Anno As DataColumn

        Private dcS512TotSpesa As DataColumn

        Private dcS512SpesaMan As DataColumn

        Private dcS512Detraz As DataColumn

        Private dcS512RateAnn As DataColumn

        Private dcS512RataN As DataColumn

        Private dcS512ImpRata As DataColumn

        ''' <summary>
        ''' S129 is one field, S142 has two, S143 has five and S144 has one; these sit between the
        ''' S512 block and S150.
        ''' </summary>
        Private dcS129 As DataColumn

        Private dcS142_c1Num As DataColumn

        Private dcS142_c2Imp As DataColumn

        Private dcS143_c1Num As DataColumn

        Private dcS143_c2Imp As DataColumn

        Private dcS143_c3Num As DataColumn

        Private dcS143_c4Imp As DataColumn

        Private dcS143_c5Imp As DataColumn

        Private dcS144VarCritVal As DataColumn

        ''' <summary>
        ''' S150 and S151 declare the same nine suffixes in the same order, starting with Anno and
        ''' ending with OrdImm. S152TotDet65 follows as one field.
        ''' </summary>
        Private dcS150Anno As DataColumn

        Private dcS150Tipo As DataColumn

        Private dcS150CodFis As DataColumn

        Private dcS150ImpSpesa As DataColumn

        Private dcS150SpesaSost As DataColumn

        Private dcS150Detrazione As DataColumn

        Private dcS150Rata As DataColumn

        Private dcS150ImpRata As DataColumn

        Private dcS150OrdImm As DataColumn

        Private dcS151Anno As DataColumn

        Private dcS151Tipo As DataColumn

        Private dcS151CodFis As DataColumn

        Private dcS151ImpSpesa As DataColumn

        Private dcS151SpesaSost As DataColumn

        Private dcS151Detrazione As DataColumn

        Private dcS151Rata As DataColumn

        Private dcS151ImpRata As DataColumn

        Private dcS151OrdImm As DataColumn

        Private dcS152TotDet65 As DataColumn

        ''' <summary>
        ''' S153 and S154 share nine suffixes that begin with OrdImm, whereas S150 and S151 end with
        ''' it. S155 has ten fields, and its last four carry an _Acc suffix.
        ''' </summary>
        Private dcS153OrdImm As DataColumn

        Private dcS153Condominio As DataColumn

        Private dcS153CodCom As DataColumn

        Private dcS153TU As DataColumn

        Private dcS153SezUrb As DataColumn

        Private dcS153Foglio As DataColumn

        Private dcS153Part1 As DataColumn

        Private dcS153Part2 As DataColumn

        Private dcS153Sub As DataColumn

        Private dcS154OrdImm As DataColumn

        Private dcS154Condominio As DataColumn

        Private dcS154CodCom As DataColumn

        Private dcS154TU As DataColumn

        Private dcS154SezUrb As DataColumn

        Private dcS154Foglio As DataColumn

        Private dcS154Part1 As DataColumn

        Private dcS154Part2 As DataColumn

        Private dcS154Sub As DataColumn

        Private dcS155OrdImm As DataColumn

        Private dcS155Condominio As DataColumn

        Private dcS155Data As DataColumn

        Private dcS155Serie As DataColumn

        Private dcS155Numero As DataColumn

        Private dcS155Sottonumero As DataColumn

        Private dcS155CodUff_Acc As DataColumn

        Private dcS155Data_Acc As DataColumn

        Private dcS155Numero_Acc As DataColumn

        Private dcS155ProFis_Acc As DataColumn

        ''' <summary>
        ''' S160, S161 and S162 declare the same six suffixes, CodFis to DedDetra. S163 has two
        ''' fields and S164 one.
        ''' </summary>
        Private dcS160CodFis As DataColumn

        Private dcS160CodIdent As DataColumn

        Private dcS160InvDiretto As DataColumn

        Private dcS160TipoStartUp As DataColumn

        Private dcS160Investimento As DataColumn

        Private dcS160DedDetra As DataColumn

        Private dcS161CodFis As DataColumn

        Private dcS161CodIdent As DataColumn

        Private dcS161InvDiretto As DataColumn

        Private dcS161TipoStartUp As DataColumn

        Private dcS161Investimento As DataColumn

        Private dcS161DedDetra As DataColumn

        Private dcS162CodFis As DataColumn

        Private dcS162CodIdent As DataColumn

        Private dcS162InvDiretto As DataColumn

        Private dcS162TipoStartUp As DataColumn

        Private dcS162Investimento As DataColumn

        Private dcS162DedDetra As DataColumn

        Private dcS163CodFis As DataColumn

        Private dcS163Eccedenza As DataColumn

        Private dcS164TotDed As DataColumn

        ''' <summary>
        ''' S165 and S172 share four fields: CasiPart, then TerzoPerPrec, SecPerPrec and
        ''' PrimoPerPrec. S167 has the three PerPrec fields without CasiPart. S166, S168 and S173
        ''' each have IIPer, IPer and a bare field.
        ''' </summary>
        Private dcS165CasiPart As DataColumn

        Private dcS165TerzoPerPrec As DataColumn

        Private dcS165SecPerPrec As DataColumn

        Private dcS165PrimoPerPrec As DataColumn

        Private dcS166IIPer As DataColumn

        Private dcS166IPer As DataColumn

        Private dcS166 As DataColumn

        Private dcS167TerzoPerPrec As DataColumn

        Private dcS167SecPerPrec As DataColumn

        Private dcS167PrimoPerPrec As DataColumn

        Private dcS168IIPer As DataColumn

        Private dcS168IPer As DataColumn

        Private dcS168 As DataColumn

        ''' <summary>
        ''' S171 has two fields, CodFis and Detrazione, and sits between S168 and S172.
        ''' </summary>
        Private dcS171CodFis As DataColumn

        Private dcS171Detrazione As DataColumn

        Private dcS172CasiPart As DataColumn

        Private dcS172TerzoPerPrec As DataColumn

        Private dcS172SecPerPrec As DataColumn

        Private dcS172PrimoPerPrec As DataColumn

        Private dcS173IIPer As DataColumn

        Private dcS173IPer As DataColumn

        Private dcS173 As DataColumn

        ''' <summary>
        ''' S174 has six columns, but the first is named DiCui_c1, so a search for "S174_c1" misses
        ''' it. S175 follows with c1 to c3.
        ''' </summary>
        Private dcS174DiCui_c1 As DataColumn

        Private dcS174_c2 As DataColumn

        Private dcS174_c3 As DataColumn

        Private dcS174_c4 As DataColumn

        Private dcS174_c5 As DataColumn

        Private dcS174_c6 As DataColumn

        Private dcS175_c1 As DataColumn

        Private dcS175_c2 As DataColumn

        Private dcS175_c3 As DataColumn

        ''' <summary>
        ''' S180, S181, S182 and S183 declare the same nine suffixes in the same order, CodZFU to
        ''' Differenza. S184 follows with eight fields that all end in _Z.
        ''' </summary>
        Private dcS180CodZFU As DataColumn

        Private dcS180PerImp As DataColumn

        Private dcS180Dip As DataColumn

        Private dcS180ReddZFU As DataColumn

        Private dcS180ReddFruito As DataColumn

        Private dcS180CodFis As DataColumn

        Private dcS180AmmAgev As DataColumn

        Private dcS180AmmUtAcc As DataColumn

        Private dcS180Differenza As DataColumn

        Private dcS181CodZFU As DataColumn

        Private dcS181PerImp As DataColumn

        Private dcS181Dip As DataColumn

        Private dcS181ReddZFU As DataColumn

        Private dcS181ReddFruito As DataColumn

        Private dcS181CodFis As DataColumn

        Private dcS181AmmAgev As DataColumn

        Private dcS181AmmUtAcc As DataColumn

        Private dcS181Differenza As DataColumn

        Private dcS182CodZFU As DataColumn

        Private dcS182PerImp As DataColumn

        Private dcS182Dip As DataColumn

        Private dcS182ReddZFU As DataColumn

        Private dcS182ReddFruito As DataColumn

        Private dcS182CodFis As DataColumn

        Private dcS182AmmAgev As DataColumn

        Private dcS182AmmUtAcc As DataColumn

        Private dcS182Differenza As DataColumn

        Private dcS183CodZFU As DataColumn

        Private dcS183PerImp As DataColumn

        Private dcS183Dip As DataColumn

        Private dcS183ReddZFU As DataColumn

        Private dcS183ReddFruito As DataColumn

        Private dcS183CodFis As DataColumn

        Private dcS183AmmAgev As DataColumn

        Private dcS183AmmUtAcc As DataColumn

        Private dcS183Differenza As DataColumn

        Private dcS184ReddEsRF_Z As DataColumn

        Private dcS184ReddEsRG_Z As DataColumn

        Private dcS184ReddEsRH_Z As DataColumn

        Private dcS184ReddEsFruito_Z As DataColumn

        Private dcS184TotAgev_Z As DataColumn

        Private dcS184PerdRF_Z As DataColumn

        Private dcS184PerdRG_Z As DataColumn

        Private dcS184PerdRHOrd_Z As DataColumn

        ''' <summary>
        ''' Column counts differ by section: S251 has c1 to c5, S252 has c1 and c2, and S253 has
        ''' c1 to c3. S254 starts here with c1 and c2, while bridator c3 to c5 are declared further
        ''' down next to S255 and S256.
        ''' </summary>
        Private dcS251c1 As DataColumn

        Private dcS251c2 As DataColumn

        Private dcS251c3 As DataColumn

        Private dcS251c4 As DataColumn

        Private dcS251c5 As DataColumn

        Private dcS252c1 As DataColumn

        Private dcS252c2 As DataColumn

        Private dcS253c1 As DataColumn

        Private dcS253c2 As DataColumn

        Private dcS253c3 As DataColumn

        ''' <summary>
        ''' Filler03 sits between S253c3 and S254c1, inside the run of S25x sections.
        ''' </summary>
        Private dcFiller03 As DataColumn

        Private dcS254c1 As DataColumn

        Private dcS254c2 As DataColumn

        ''' <summary>
        ''' S269 is one field, followed by nine consecutive fillers, Filler04 to Filler12.
        ''' </summary>
        Private dcS269 As DataColumn

        Private dcFiller04 As DataColumn

        Private dcFiller05 As DataColumn

        Private dcFiller06 As DataColumn

        Private dcFiller07 As DataColumn

        Private dcFiller08 As DataColumn

        Private dcFiller09 As DataColumn

        Private dcFiller10 As DataColumn

        Private dcFiller11 As DataColumn

        Private dcFiller12 As DataColumn

        ''' <summary>
        ''' The PerPrec counts differ by section. S290 has PerPrec4 down to PerPrec1 plus PerPres,
        ''' five fields. S291 and S293 have PerPrec3 to PerPrec1 plus PerPres, four each. S292 has
        ''' PerPrec4 to PerPrec1 and no PerPres.
        ''' </summary>
        Private dcS290PerPrec4 As DataColumn

        Private dcS290PerPrec3 As DataColumn

        Private dcS290PerPrec2 As DataColumn

        Private dcS290PerPrec1 As DataColumn

        Private dcS290PerPres As DataColumn

        Private dcS291PerPrec3 As DataColumn

        Private dcS291PerPrec2 As DataColumn

        Private dcS291PerPrec1 As DataColumn

        Private dcS291PerPres As DataColumn

        Private dcS292PerPrec4 As DataColumn

        Private dcS292PerPrec3 As DataColumn

        Private dcS292PerPrec2 As DataColumn

        Private dcS292PerPrec1 As DataColumn

        Private dcS293PerPrec3 As DataColumn

        Private dcS293PerPrec2 As DataColumn

        Private dcS293PerPrec1 As DataColumn

        Private dcS293PerPres As DataColumn

        ''' <summary>
        ''' S401 has 25 fields from here to ImpAiutoSpet. Two more, Obbiettivo and Ass_ImprUnica,
        ''' are declared after the S83A block, which makes 27 in all.
        ''' </summary>
        Private dcS401CodAiuto As DataColumn

        Private dcS401Quadro As DataColumn

        Private dcS401TipoNorma As DataColumn

        Private dcS401Anno As DataColumn

        Private dcS401Numero As DataColumn

        Private dcS401Articolo As DataColumn

        Private dcS401Estensione As DataColumn

        Private dcS401Comma_Num As DataColumn

        Private dcS401Comma_Est As DataColumn

        Private dcS401Comma_Let As DataColumn

        Private dcS401CodCar As DataColumn

        Private dcS401CodForGiu As DataColumn

        Private dcS401DimImpresa As DataColumn

        Private dcS401CodAtt As DataColumn

        Private dcS401Settore As DataColumn

        Private dcS401TipoSIEG As DataColumn

        Private dcS401Importo As DataColumn

        Private dcS401DataIni As DataColumn

        Private dcS401DataFin As DataColumn

        Private dcS401CodRegProg As DataColumn

        Private dcS401CodCom As DataColumn

        Private dcS401TipologiaCosti As DataColumn

        Private dcS401CostiAgev As DataColumn

        Private dcS401IntAiuto As DataColumn

        Private dcS401ImpAiutoSpet As DataColumn

        ''' <summary>
        ''' S402 numbers its six fields ParIva1 to ParIva6 directly, with no c prefix.
        ''' </summary>
        Private dcS402ParIva1 As DataColumn

        Private dcS402ParIva2 As DataColumn

        Private dcS402ParIva3 As DataColumn

        Private dcS402ParIva4 As DataColumn

        Private dcS402ParIva5 As DataColumn

        Private dcS402ParIva6 As DataColumn

        ''' <summary>
        ''' S410 has two fields, Codice and Importo, and S411 has c1 to c3.
        ''' </summary>
        Private dcS410Codice As DataColumn

        Private dcS410Importo As DataColumn

        Private dcS411c1 As DataColumn

        Private dcS411c2 As DataColumn

        Private dcS411c3 As DataColumn

        ''' <summary>
        ''' S420 has six fields. S421 has the same six plus CodFis, placed between SpesaSost and
        ''' Detrazione. The Aliquota field for each is declared near the end.
        ''' </summary>
        Private dcS420Anno As DataColumn

        Private dcS420Tipo As DataColumn

        Private dcS420SpesaSost As DataColumn

        Private dcS420Detrazione As DataColumn

        Private dcS420NumRata As DataColumn

        Private dcS420ImpRata As DataColumn

        Private dcS421Anno As DataColumn

        Private dcS421Tipo As DataColumn

        Private dcS421SpesaSost As DataColumn

        Private dcS421CodFis As DataColumn

        Private dcS421Detrazione As DataColumn

        Private dcS421NumRata As DataColumn

        Private dcS421ImpRata As DataColumn

        ''' <summary>
        ''' S422 and S430 are single fields, followed by Filler13 and Filler14.
        ''' </summary>
        Private dcS422 As DataColumn

        Private dcS430 As DataColumn

        Private dcFiller13 As DataColumn

        Private dcFiller14 As DataColumn

        ''' <summary>
        ''' S460 and S461 each declare CodTrib, Anno and Importo. S462 and S470 are single here;
        ''' S470Res, S470c3 and S480 are declared later.
        ''' </summary>
        Private dcS460CodTrib As DataColumn

        Private dcS460Anno As DataColumn

        Private dcS460Importo As DataColumn

        Private dcS461CodTrib As DataColumn

        Private dcS461Anno As DataColumn

        Private dcS461Importo As DataColumn

        Private dcS462 As DataColumn

        Private dcS470 As DataColumn

        Private dcFiller15 As DataColumn

        Private dcFiller16 As DataColumn

        Private dcFiller17 As DataColumn

        ''' <summary>
        ''' S490 is one field, followed by Filler18 and Filler19. The S491 to S493 fields are
        ''' declared near the end.
        ''' </summary>
        Private dcS490 As DataColumn

        Private dcFiller18 As DataColumn

        Private dcFiller19 As DataColumn

        ''' <summary>
        ''' These nine S83A fields share the DedAce infix and belong with nothing around them here.
        ''' S83's other field, Conservazione, is far above.
        ''' </summary>
        Private dcS83ADedAceResPrecDic As DataColumn

        Private dcS83ADedAceRicevuto As DataColumn

        Private dcS83ADedAceAttribuito As DataColumn

        Private dcS83ADedAceCompensato As DataColumn

        Private dcS83ADedAceCeduto As DataColumn

        Private dcS83ADedAceRimborso As DataColumn

        Private dcS83ADedAceImpBen As DataColumn

        Private dcS83ADedAceResiduo As DataColumn

        Private dcS83ADedAceRiversato As DataColumn

        ''' <summary>
        ''' These two fields complete S401, whose other 25 fields are declared above S402.
        ''' </summary>
        Private dcS401Obbiettivo As DataColumn

        Private dcS401Ass_ImprUnica As DataColumn

        ''' <summary>
        ''' S521 and S522 each have five fields here, Tipo to ImpRata. Their Anno and NumRata fields
        ''' come at the end, making seven each. S523TotaleDetr follows as one field.
        ''' </summary>
        Private dcS521Tipo As DataColumn

        Private dcS521TotaleSpesa As DataColumn

        Private dcS521SpesaSost As DataColumn

        Private dcS521Detrazione As DataColumn

        Private dcS521ImpRata As DataColumn

        Private dcS522Tipo As DataColumn

        Private dcS522TotaleSpesa As DataColumn

        Private dcS522SpesaSost As DataColumn

        Private dcS522Detrazione As DataColumn

        Private dcS522ImpRata As DataColumn

        Private dcS523TotaleDetr As DataColumn

        ''' <summary>
        ''' S530, S531 and S532 declare the same seven suffixes in the same order, from Beni to
        ''' Comma10b.
        ''' </summary>
        Private dcS530Beni As DataColumn

        Private dcS530Personale As DataColumn

        Private dcS530Ammortamenti As DataColumn

        Private dcS530AltriCosti As DataColumn

        Private dcS530CostiExtra As DataColumn

        Private dcS530CodFisForn As DataColumn

        Private dcS530Comma10b As DataColumn

        Private dcS531Beni As DataColumn

        Private dcS531Personale As DataColumn

        Private dcS531Ammortamenti As DataColumn

        Private dcS531AltriCosti As DataColumn

        Private dcS531CostiExtra As DataColumn

        Private dcS531CodFisForn As DataColumn

        Private dcS531Comma10b As DataColumn

        Private dcS532Beni As DataColumn

        Private dcS532Personale As DataColumn

        Private dcS532Ammortamenti As DataColumn

        Private dcS532AltriCosti As DataColumn

        Private dcS532CostiExtra As DataColumn

        Private dcS532CodFisForn As DataColumn

        Private dcS532Comma10b As DataColumn

        ''' <summary>
        ''' The three Sys_ fields have no section number and sit between the S530 group and the late
        ''' S9 fields.
        ''' </summary>
        Private dcSys_Identity As DataColumn

        Private dcSys_ProcessId As DataColumn

        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' These two fields are S9's only fields. They are declared here, not before S10.
        ''' </summary>
        Private dcS9MisuraLim As DataColumn

        Private dcS9MisuraPiena As DataColumn

        ''' <summary>
        ''' These are S84's three late fields and S85's two, apart from the sections' other fields
        ''' far above.
        ''' </summary>
        Private dcS84Tuir84 As DataColumn

        Private dcS84RecACEInn As DataColumn

        Private dcS84CodFis_c9 As DataColumn

        Private dcS85Tuir85 As DataColumn

        Private dcS85AceInno As DataColumn

        Private dcS254c3 As DataColumn

        Private dcS254c4 As DataColumn

        Private dcS254c5 As DataColumn

        ''' <summary>
        ''' S255 has six columns, c1 to c6, and S256 has five, c1 to c5, declared straight after
        ''' S254's later columns.
        ''' </summary>
        Private dcS255c1 As DataColumn

        Private dcS255c2 As DataColumn

        Private dcS255c3 As DataColumn

        Private dcS255c4 As DataColumn

        Private dcS255c5 As DataColumn

        Private dcS255c6 As DataColumn

        Private dcS256c1 As DataColumn

        Private dcS256c2 As DataColumn

        Private dcS256c3 As DataColumn

        Private dcS256c4 As DataColumn

        Private dcS256c5 As DataColumn

        ''' <summary>
        ''' These are the Aliquota fields for S420 and S421. Neither section has one in its main
        ''' block.
        ''' </summary>
        Private dcS420Aliquota As DataColumn

        Private dcS421Aliquota As DataColumn

        ''' <summary>
        ''' S470Res belongs with S470 above, and S480 is a single field with no other declaration.
        ''' </summary>
        Private dcS470Res As DataColumn

        Private dcS480 As DataColumn

        ''' <summary>
        ''' S491 and S492 each declare CodZES, NumPerImp and Reddito. S493 has Totale and Reddito.
        ''' </summary>
        Private dcS491CodZES As DataColumn

        Private dcS491NumPerImp As DataColumn

        Private dcS491Reddito As DataColumn

        Private dcS492CodZES As DataColumn

        Private dcS492NumPerImp As DataColumn

        Private dcS492Reddito As DataColumn

        Private dcS493Totale As DataColumn

        Private dcS493Reddito As DataColumn

        ''' <summary>
        ''' Only S509 to S512 have an Aliquota field; S500 to S508 have none.
        ''' </summary>
        Private dcS509Aliquota As DataColumn

        Private dcS510Aliquota As DataColumn

        Private dcS511Aliquota As DataColumn

        Private dcS512Aliquota As DataColumn

        ''' <summary>
        ''' S470 thus has three fields: a bare one, Res and c3, with no c1 or c2.
        ''' </summary>
        Private dcS470c3 As DataColumn

        ''' <summary>
        ''' These four fields complete S521 and S522, adding Anno and NumRata to the five fields
        ''' each has above.
        ''' </summary>
        Private dcS521Anno As DataColumn

        Private dcS521NumRata As DataColumn

        Private dcS522Anno As DataColumn

        Private dcS522NumRata As DataColumn

        ''' <summary>
        ''' S1Art119 is the last field declared and the only S1 field besides S1_Quadro at the top.
        ''' </summary>
        Private dcS1Art119 As DataColumn
    End Class
#End Region

End Class
