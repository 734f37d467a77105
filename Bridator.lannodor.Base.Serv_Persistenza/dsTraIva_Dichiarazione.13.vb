' Defines the column schema of one table in a dataset and hands out its column objects. InitClass
' creates every column in a fixed order, giving each a type (String, Int16, Int32 or Int64) and,
' for strings, a maximum length. It then adds a three-column unique constraint that also acts as
' the table's primary key. Each read-only property returns one of the dc fields that InitClass
' assigns, so InitClass must run before any property is read; until then the properties return
' Nothing. Option Strict Off lets callers assign values with implicit narrowing conversions, and
' the column types then decide what is accepted.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Collections

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

#Region " Classi e strutture "

    Partial Public Class _IVA_011DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Builds the schema by creating each column, setting its limits and adding it to
        ''' Me.Columns. Add order sets column ordinals, so FLAG is ordinal 0 and Sys_NumDic is last;
        ''' code that reads rows by index depends on this order. Each column also gets its own dc
        ''' field, which is what the properties below return.
        ''' </summary>
        Private Sub InitClass()
            ' Every column is created with Nothing as its expression, so none is computed.
            ' MappingType.Element writes each value as a child element when the table is
            ' serialized to XML.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            ' MaxLength applies only to String columns. Storing a longer string raises an error
            ' rather than truncating it, so FLAG rejects "AB" but accepts "A".
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            ' DatVar (6 characters) and OraVar (4 characters) hold text, not DateTime values.
            ' Sorting and comparing them is therefore textual: "930" sorts after "1000", so only
            ' fixed-width, zero-padded values order correctly.
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            ' ChiavePadre is the first of the three columns in the table's unique constraint. Its
            ' 4-character limit caps the key part it can carry.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only metadata in the column's ExtendedProperties and enforces
            ' nothing by itself. Uniqueness and non-null keys come from the constraint added at
            ' the end of InitClass.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 7
            ' ChiaveCustom carries the same "PK" marker and is the second key column. Sys_NumArc
            ' has no such marker but still belongs to the unique constraint.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, MappingType.Element)
            dcForzaDati.MaxLength = 1
            Me.Columns.Add(dcForzaDati)
            ' Int16 columns accept only -32768 to 32767. A larger value such as 40000 fails when
            ' stored instead of wrapping around.
            dcCalcA = New DataColumn("CalcA", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcCalcA)
            ' A1ParIva, A1ParIva2 and A4ParIva all allow exactly 11 characters, so a 12-character
            ' value is rejected by the MaxLength check.
            dcA1ParIva = New DataColumn("A1ParIva", GetType(System.String), Nothing, MappingType.Element)
            dcA1ParIva.MaxLength = 11
            Me.Columns.Add(dcA1ParIva)
            ' DataFus is an 8-character string, not a date. Any date parsing or validation has to
            ' happen outside this table.
            dcDataFus = New DataColumn("DataFus", GetType(System.String), Nothing, MappingType.Element)
            dcDataFus.MaxLength = 8
            Me.Columns.Add(dcDataFus)
            dcA1Bar = New DataColumn("A1Bar", GetType(System.String), Nothing, MappingType.Element)
            dcA1Bar.MaxLength = 1
            Me.Columns.Add(dcA1Bar)
            dcA1Bar2 = New DataColumn("A1Bar2", GetType(System.String), Nothing, MappingType.Element)
            dcA1Bar2.MaxLength = 1
            Me.Columns.Add(dcA1Bar2)
            dcA1ParIva2 = New DataColumn("A1ParIva2", GetType(System.String), Nothing, MappingType.Element)
            dcA1ParIva2.MaxLength = 11
            Me.Columns.Add(dcA1ParIva2)
            ' Int64 columns hold whole numbers only. With Option Strict Off, a fractional value
            ' assigned here is converted on storage and loses its decimals, so amounts must
            ' already be integral.
            dcA1Cred = New DataColumn("A1Cred", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA1Cred)
            dcA2Codifica = New DataColumn("A2Codifica", GetType(System.String), Nothing, MappingType.Element)
            dcA2Codifica.MaxLength = 6
            Me.Columns.Add(dcA2Codifica)
            ' A2DesAtt allows 50 characters, the longest limit in this table. It is the only
            ' string column with a limit above 24.
            dcA2DesAtt = New DataColumn("A2DesAtt", GetType(System.String), Nothing, MappingType.Element)
            dcA2DesAtt.MaxLength = 50
            Me.Columns.Add(dcA2DesAtt)
            dcA3 = New DataColumn("A3", GetType(System.String), Nothing, MappingType.Element)
            dcA3.MaxLength = 1
            Me.Columns.Add(dcA3)
            ' A4c1 (24 characters) and A4c2 (7 characters) are separate strings with different
            ' limits. A value sized for one may not fit the other.
            dcA4c1 = New DataColumn("A4c1", GetType(System.String), Nothing, MappingType.Element)
            dcA4c1.MaxLength = 24
            Me.Columns.Add(dcA4c1)
            dcA4c2 = New DataColumn("A4c2", GetType(System.String), Nothing, MappingType.Element)
            dcA4c2.MaxLength = 7
            Me.Columns.Add(dcA4c2)
            dcA4ParIva = New DataColumn("A4ParIva", GetType(System.String), Nothing, MappingType.Element)
            dcA4ParIva.MaxLength = 11
            Me.Columns.Add(dcA4ParIva)
            ' Four Int64 columns follow in c1/c2 pairs: A5Acqc1/A5Acqc2, then A5Serc1/A5Serc2.
            dcA5Acqc1 = New DataColumn("A5Acqc1", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA5Acqc1)
            dcA5Acqc2 = New DataColumn("A5Acqc2", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA5Acqc2)
            dcA5Serc1 = New DataColumn("A5Serc1", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA5Serc1)
            dcA5Serc2 = New DataColumn("A5Serc2", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA5Serc2)
            ' A10 is Int16 while A11 right after it is a 1-character string. Neighbouring columns
            ' do not share a type, so each one's type has to be checked before assigning.
            dcA10 = New DataColumn("A10", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcA10)
            dcA11 = New DataColumn("A11", GetType(System.String), Nothing, MappingType.Element)
            dcA11.MaxLength = 1
            Me.Columns.Add(dcA11)
            dcA12Anno = New DataColumn("A12Anno", GetType(System.String), Nothing, MappingType.Element)
            dcA12Anno.MaxLength = 4
            Me.Columns.Add(dcA12Anno)
            dcA12Imp = New DataColumn("A12Imp", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA12Imp)
            dcA13 = New DataColumn("A13", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA13)
            dcA14Bar = New DataColumn("A14Bar", GetType(System.String), Nothing, MappingType.Element)
            dcA14Bar.MaxLength = 1
            Me.Columns.Add(dcA14Bar)
            ' CalcA15 and A15 are both Int16 and sit next to each other. CalcA, created earlier,
            ' has the same type.
            dcCalcA15 = New DataColumn("CalcA15", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcCalcA15)
            dcA15 = New DataColumn("A15", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcA15)
            ' F31_Studi, F32_Studi, F33_Studi, F35_StudiA and F35_StudiB are Int64. F34 does not
            ' appear in this run.
            dcF31_Studi = New DataColumn("F31_Studi", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcF31_Studi)
            dcF32_Studi = New DataColumn("F32_Studi", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcF32_Studi)
            dcF33_Studi = New DataColumn("F33_Studi", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcF33_Studi)
            dcF35_StudiA = New DataColumn("F35_StudiA", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcF35_StudiA)
            dcF35_StudiB = New DataColumn("F35_StudiB", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcF35_StudiB)
            ' From BarNoVG to Situaz runs a sequence of seven 1-character string columns. A value
            ' like "SI" fails the length check on any of them.
            dcBarNoVG = New DataColumn("BarNoVG", GetType(System.String), Nothing, MappingType.Element)
            dcBarNoVG.MaxLength = 1
            Me.Columns.Add(dcBarNoVG)
            dcAttPrev = New DataColumn("AttPrev", GetType(System.String), Nothing, MappingType.Element)
            dcAttPrev.MaxLength = 1
            Me.Columns.Add(dcAttPrev)
            dcImpresaSociale = New DataColumn("ImpresaSociale", GetType(System.String), Nothing, MappingType.Element)
            dcImpresaSociale.MaxLength = 1
            Me.Columns.Add(dcImpresaSociale)
            dcStartup = New DataColumn("Startup", GetType(System.String), Nothing, MappingType.Element)
            dcStartup.MaxLength = 1
            Me.Columns.Add(dcStartup)
            dcScioglimento = New DataColumn("Scioglimento", GetType(System.String), Nothing, MappingType.Element)
            dcScioglimento.MaxLength = 1
            Me.Columns.Add(dcScioglimento)
            dcSoggNoObb = New DataColumn("SoggNoObb", GetType(System.String), Nothing, MappingType.Element)
            dcSoggNoObb.MaxLength = 1
            Me.Columns.Add(dcSoggNoObb)
            dcSituaz = New DataColumn("Situaz", GetType(System.String), Nothing, MappingType.Element)
            dcSituaz.MaxLength = 1
            Me.Columns.Add(dcSituaz)
            ' From CausaEscl to CasiPart every column is Int16, including the three Filler columns
            ' placed among them.
            dcCausaEscl = New DataColumn("CausaEscl", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcCausaEscl)
            dcDisSocComodo = New DataColumn("DisSocComodo", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcDisSocComodo)
            ' Filler01, Filler02 and Filler03 are still real columns with their own ordinals.
            ' Removing one would shift the index of every later column.
            dcFiller01 = New DataColumn("Filler01", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcFiller01)
            dcFiller02 = New DataColumn("Filler02", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcFiller02)
            dcSocNonOp = New DataColumn("SocNonOp", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcSocNonOp)
            dcFiller03 = New DataColumn("Filler03", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcFiller03)
            dcIrap = New DataColumn("Irap", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcIrap)
            dcIVA = New DataColumn("IVA", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcIVA)
            dcCasiPart = New DataColumn("CasiPart", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcCasiPart)
            ' The Ac1 group has one Int16 column (Ac1_GG) followed by nine Int64 columns: Beni,
            ' ImmA10, ImmAb, Imm, Altre, Ricavi, IncRim, Prov and Comuni.
            dcAc1_GG = New DataColumn("Ac1_GG", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc1_GG)
            dcAc1_Beni = New DataColumn("Ac1_Beni", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc1_Beni)
            dcAc1_ImmA10 = New DataColumn("Ac1_ImmA10", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc1_ImmA10)
            dcAc1_ImmAb = New DataColumn("Ac1_ImmAb", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc1_ImmAb)
            dcAc1_Imm = New DataColumn("Ac1_Imm", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc1_Imm)
            dcAc1_Altre = New DataColumn("Ac1_Altre", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc1_Altre)
            dcAc1_Ricavi = New DataColumn("Ac1_Ricavi", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc1_Ricavi)
            dcAc1_IncRim = New DataColumn("Ac1_IncRim", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc1_IncRim)
            dcAc1_Prov = New DataColumn("Ac1_Prov", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc1_Prov)
            dcAc1_Comuni = New DataColumn("Ac1_Comuni", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc1_Comuni)
            ' The Ac2 group repeats the Ac1 layout exactly: the same ten suffixes in the same
            ' order with the same types.
            dcAc2_GG = New DataColumn("Ac2_GG", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc2_GG)
            dcAc2_Beni = New DataColumn("Ac2_Beni", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc2_Beni)
            dcAc2_ImmA10 = New DataColumn("Ac2_ImmA10", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc2_ImmA10)
            dcAc2_ImmAb = New DataColumn("Ac2_ImmAb", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc2_ImmAb)
            dcAc2_Imm = New DataColumn("Ac2_Imm", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc2_Imm)
            dcAc2_Altre = New DataColumn("Ac2_Altre", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc2_Altre)
            dcAc2_Ricavi = New DataColumn("Ac2_Ricavi", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc2_Ricavi)
            dcAc2_IncRim = New DataColumn("Ac2_IncRim", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc2_IncRim)
            dcAc2_Prov = New DataColumn("Ac2_Prov", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc2_Prov)
            dcAc2_Comuni = New DataColumn("Ac2_Comuni", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc2_Comuni)
            ' The Ac3 group uses the same ten-column layout as Ac1 and Ac2. Code that walks the
            ' three groups by suffix can rely on it.
            dcAc3_GG = New DataColumn("Ac3_GG", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc3_GG)
            dcAc3_Beni = New DataColumn("Ac3_Beni", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc3_Beni)
            dcAc3_ImmA10 = New DataColumn("Ac3_ImmA10", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc3_ImmA10)
            dcAc3_ImmAb = New DataColumn("Ac3_ImmAb", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc3_ImmAb)
            dcAc3_Imm = New DataColumn("Ac3_Imm", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc3_Imm)
            dcAc3_Altre = New DataColumn("Ac3_Altre", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc3_Altre)
            dcAc3_Ricavi = New DataColumn("Ac3_Ricavi", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc3_Ricavi)
            dcAc3_IncRim = New DataColumn("Ac3_IncRim", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc3_IncRim)
            dcAc3_Prov = New DataColumn("Ac3_Prov", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc3_Prov)
            dcAc3_Comuni = New DataColumn("Ac3_Comuni", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcAc3_Comuni)
            ' The Med group has the same nine Int64 suffixes as the Ac groups but no GG column, so
            ' it has nine columns, not ten.
            dcMed_Beni = New DataColumn("Med_Beni", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcMed_Beni)
            dcMed_ImmA10 = New DataColumn("Med_ImmA10", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcMed_ImmA10)
            dcMed_ImmAb = New DataColumn("Med_ImmAb", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcMed_ImmAb)
            dcMed_Imm = New DataColumn("Med_Imm", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcMed_Imm)
            dcMed_Altre = New DataColumn("Med_Altre", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcMed_Altre)
            dcMed_Ricavi = New DataColumn("Med_Ricavi", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcMed_Ricavi)
            dcMed_IncRim = New DataColumn("Med_IncRim", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcMed_IncRim)
            dcMed_Prov = New DataColumn("Med_Prov", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcMed_Prov)
            dcMed_Comuni = New DataColumn("Med_Comuni", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcMed_Comuni)
            ' S1_c1 to S6_c1 each use the c1 suffix, while S7 has only c2 and c3. All eight
            ' columns are Int64.
            dcS1_c1 = New DataColumn("S1_c1", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS1_c1)
            dcS2_c1 = New DataColumn("S2_c1", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS2_c1)
            dcS3_c1 = New DataColumn("S3_c1", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS3_c1)
            dcS4_c1 = New DataColumn("S4_c1", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS4_c1)
            dcS5_c1 = New DataColumn("S5_c1", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS5_c1)
            dcS6_c1 = New DataColumn("S6_c1", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS6_c1)
            dcS7_c2 = New DataColumn("S7_c2", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS7_c2)
            dcS7_c3 = New DataColumn("S7_c3", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcS7_c3)
            ' RicPresIPerPrec and RicPresIIPerPrec are an Int64 pair with no PerCorr counterpart.
            ' This differs from the NoAdeg and VolAff triples that follow.
            dcRicPresIPerPrec = New DataColumn("RicPresIPerPrec", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcRicPresIPerPrec)
            dcRicPresIIPerPrec = New DataColumn("RicPresIIPerPrec", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcRicPresIIPerPrec)
            ' NoAdeg, NoAdegIPerPrec and NoAdegIIPerPrec are 1-character strings. They use the
            ' same suffix scheme as the VolAff Int64 columns below.
            dcNoAdeg = New DataColumn("NoAdeg", GetType(System.String), Nothing, MappingType.Element)
            dcNoAdeg.MaxLength = 1
            Me.Columns.Add(dcNoAdeg)
            dcNoAdegIPerPrec = New DataColumn("NoAdegIPerPrec", GetType(System.String), Nothing, MappingType.Element)
            dcNoAdegIPerPrec.MaxLength = 1
            Me.Columns.Add(dcNoAdegIPerPrec)
            dcNoAdegIIPerPrec = New DataColumn("NoAdegIIPerPrec", GetType(System.String), Nothing, MappingType.Element)
            dcNoAdegIIPerPrec.MaxLength = 1
            Me.Columns.Add(dcNoAdegIIPerPrec)
            ' VolAffPerCorr, VolAffIPerPrec and VolAffIIPerPrec are Int64. Flag_VolAffPerCorr,
            ' added shortly after, is a separate Int16 column.
            dcVolAffPerCorr = New DataColumn("VolAffPerCorr", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcVolAffPerCorr)
            dcVolAffIPerPrec = New DataColumn("VolAffIPerPrec", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcVolAffIPerPrec)
            dcVolAffIIPerPrec = New DataColumn("VolAffIIPerPrec", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcVolAffIIPerPrec)
            ' RipSezVer and Flag_VolAffPerCorr are Int16, so they share the -32768 to 32767 range.
            dcRipSezVer = New DataColumn("RipSezVer", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcRipSezVer)
            dcFlag_VolAffPerCorr = New DataColumn("Flag_VolAffPerCorr", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcFlag_VolAffPerCorr)
            ' TotVersCovid19 is a single Int64 column between the Int16 flags and the F24 to F27
            ' Studi columns.
            dcTotVersCovid19 = New DataColumn("TotVersCovid19", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcTotVersCovid19)
            ' F24_Studi, F25_Studi_c1 to c3, F26_Studi and F27_Studi are Int64. Only F25 is split
            ' into c-suffixed parts.
            dcF24_Studi = New DataColumn("F24_Studi", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcF24_Studi)
            dcF25_Studi_c1 = New DataColumn("F25_Studi_c1", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcF25_Studi_c1)
            dcF25_Studi_c2 = New DataColumn("F25_Studi_c2", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcF25_Studi_c2)
            dcF25_Studi_c3 = New DataColumn("F25_Studi_c3", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcF25_Studi_c3)
            dcF26_Studi = New DataColumn("F26_Studi", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcF26_Studi)
            dcF27_Studi = New DataColumn("F27_Studi", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcF27_Studi)
            ' A16 alternates types: c1, c3 and c5 are 2-character strings, while c2, c4 and c6 are
            ' Int64. Each string column is followed by a number column.
            dcA16c1 = New DataColumn("A16c1", GetType(System.String), Nothing, MappingType.Element)
            dcA16c1.MaxLength = 2
            Me.Columns.Add(dcA16c1)
            dcA16c2 = New DataColumn("A16c2", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA16c2)
            dcA16c3 = New DataColumn("A16c3", GetType(System.String), Nothing, MappingType.Element)
            dcA16c3.MaxLength = 2
            Me.Columns.Add(dcA16c3)
            dcA16c4 = New DataColumn("A16c4", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA16c4)
            dcA16c5 = New DataColumn("A16c5", GetType(System.String), Nothing, MappingType.Element)
            dcA16c5.MaxLength = 2
            Me.Columns.Add(dcA16c5)
            dcA16c6 = New DataColumn("A16c6", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcA16c6)
            ' Sys_NumArc is the third key column in the unique constraint. Because the constraint
            ' is flagged as primary key, it cannot be null either, even though it has no "PK"
            ' marker.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is a local auto-number. DataTable fills it when a row is created, so
            ' callers do not set it when adding rows.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            ' The non-null rule does not burden callers, because AutoIncrement supplies a value
            ' for every new row.
            dcSys_Identity.AllowDBNull = False
            ' Seed 1 with step 1 numbers new rows in this table 1, 2, 3 and so on. A different
            ' step, such as 2, would yield 1, 3, 5.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic is non-null but has no auto-increment or default. A row added without a
            ' value for it is rejected with a no-null error.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            ' This is the last column added, and the unique constraint that follows references
            ' dcSys_NumArc. All three key columns must already be in Me.Columns before the
            ' constraint is built. With isPrimaryKey True, two rows with ChiavePadre "0001",
            ' ChiaveCustom "X" and Sys_NumArc "001" conflict, while Sys_NumArc "002" is allowed.
            Me.Columns.Add(dcSys_NumDic)

            'Constraints
            Constraints.Add(New UniqueConstraint("UqcIVA_011", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub


        ''' <summary>
        ''' Each Column property returns the DataColumn instance that InitClass stored in the
        ''' matching dc field. This gives callers typed access, such as row(table.FLAGColumn),
        ''' instead of string names that fail only at runtime.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The same instance is returned on every call, and it is Nothing until InitClass
                ' has run.
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadreColumn and ChiaveCustomColumn expose two of the three primary-key columns.
        ''' Changing their values in a row can trigger the uniqueness check.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property

        ''' <summary>
        ''' CalcAColumn returns an Int16 column, so values read from it are Short, not Integer or
        ''' Long.
        ''' </summary>
        Public ReadOnly Property CalcAColumn() As DataColumn
            Get
                Return dcCalcA
            End Get
        End Property

        Public ReadOnly Property A1ParIvaColumn() As DataColumn
            Get
                Return dcA1ParIva
            End Get
        End Property

        Public ReadOnly Property DataFusColumn() As DataColumn
            Get
                Return dcDataFus
            End Get
        End Property

        Public ReadOnly Property A1BarColumn() As DataColumn
            Get
                Return dcA1Bar
            End Get
        End Property

        Public ReadOnly Property A1Bar2Column() As DataColumn
            Get
                Return dcA1Bar2
            End Get
        End Property

        Public ReadOnly Property A1ParIva2Column() As DataColumn
            Get
                Return dcA1ParIva2
            End Get
        End Property

        ''' <summary>
        ''' A1CredColumn returns an Int64 column, so values read from it come back as Long.
        ''' </summary>
        Public ReadOnly Property A1CredColumn() As DataColumn
            Get
                Return dcA1Cred
            End Get
        End Property

        Public ReadOnly Property A2CodificaColumn() As DataColumn
            Get
                Return dcA2Codifica
            End Get
        End Property

        Public ReadOnly Property A2DesAttColumn() As DataColumn
            Get
                Return dcA2DesAtt
            End Get
        End Property

        Public ReadOnly Property A3Column() As DataColumn
            Get
                Return dcA3
            End Get
        End Property

        Public ReadOnly Property A4c1Column() As DataColumn
            Get
                Return dcA4c1
            End Get
        End Property

        Public ReadOnly Property A4c2Column() As DataColumn
            Get
                Return dcA4c2
            End Get
        End Property

        Public ReadOnly Property A4ParIvaColumn() As DataColumn
            Get
                Return dcA4ParIva
            End Get
        End Property

        Public ReadOnly Property A5Acqc1Column() As DataColumn
            Get
                Return dcA5Acqc1
            End Get
        End Property

        Public ReadOnly Property A5Acqc2Column() As DataColumn
            Get
                Return dcA5Acqc2
            End Get
        End Property

        Public ReadOnly Property A5Serc1Column() As DataColumn
            Get
                Return dcA5Serc1
            End Get
        End Property

        Public ReadOnly Property A5Serc2Column() As DataColumn
            Get
                Return dcA5Serc2
            End Get
        End Property

        ''' <summary>
        ''' A10Column returns an Int16 column whose values must stay within -32768 to 32767.
        ''' </summary>
        Public ReadOnly Property A10Column() As DataColumn
            Get
                Return dcA10
            End Get
        End Property

        Public ReadOnly Property A11Column() As DataColumn
            Get
                Return dcA11
            End Get
        End Property

        Public ReadOnly Property A12AnnoColumn() As DataColumn
            Get
                Return dcA12Anno
            End Get
        End Property

        Public ReadOnly Property A12ImpColumn() As DataColumn
            Get
                Return dcA12Imp
            End Get
        End Property

        Public ReadOnly Property A13Column() As DataColumn
            Get
                Return dcA13
            End Get
        End Property

        Public ReadOnly Property A14BarColumn() As DataColumn
            Get
                Return dcA14Bar
            End Get
        End Property

        Public ReadOnly Property CalcA15Column() As DataColumn
            Get
                Return dcCalcA15
            End Get
        End Property

        ''' <summary>
        ''' A15Column is separate from CalcA15Column, although both columns are Int16.
        ''' </summary>
        Public ReadOnly Property A15Column() As DataColumn
            Get
                Return dcA15
            End Get
        End Property

        Public ReadOnly Property F31_StudiColumn() As DataColumn
            Get
                Return dcF31_Studi
            End Get
        End Property

        Public ReadOnly Property F32_StudiColumn() As DataColumn
            Get
                Return dcF32_Studi
            End Get
        End Property

        Public ReadOnly Property F33_StudiColumn() As DataColumn
            Get
                Return dcF33_Studi
            End Get
        End Property

        Public ReadOnly Property F35_StudiAColumn() As DataColumn
            Get
                Return dcF35_StudiA
            End Get
        End Property

        Public ReadOnly Property F35_StudiBColumn() As DataColumn
            Get
                Return dcF35_StudiB
            End Get
        End Property

        Public ReadOnly Property BarNoVGColumn() As DataColumn
            Get
                Return dcBarNoVG
            End Get
        End Property

        Public ReadOnly Property AttPrevColumn() As DataColumn
            Get
                Return dcAttPrev
            End Get
        End Property

        Public ReadOnly Property ImpresaSocialeColumn() As DataColumn
            Get
                Return dcImpresaSociale
            End Get
        End Property

        Public ReadOnly Property StartupColumn() As DataColumn
            Get
                Return dcStartup
            End Get
        End Property

        Public ReadOnly Property ScioglimentoColumn() As DataColumn
            Get
                Return dcScioglimento
            End Get
        End Property

        Public ReadOnly Property SoggNoObbColumn() As DataColumn
            Get
                Return dcSoggNoObb
            End Get
        End Property

        Public ReadOnly Property SituazColumn() As DataColumn
            Get
                Return dcSituaz
            End Get
        End Property

        Public ReadOnly Property CausaEsclColumn() As DataColumn
            Get
                Return dcCausaEscl
            End Get
        End Property

        Public ReadOnly Property DisSocComodoColumn() As DataColumn
            Get
                Return dcDisSocComodo
            End Get
        End Property

        ''' <summary>
        ''' Filler01Column exposes a filler column that keeps its own ordinal in the schema.
        ''' </summary>
        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return dcFiller01
            End Get
        End Property

        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                Return dcFiller02
            End Get
        End Property

        Public ReadOnly Property SocNonOpColumn() As DataColumn
            Get
                Return dcSocNonOp
            End Get
        End Property

        Public ReadOnly Property Filler03Column() As DataColumn
            Get
                Return dcFiller03
            End Get
        End Property

        Public ReadOnly Property IrapColumn() As DataColumn
            Get
                Return dcIrap
            End Get
        End Property

        Public ReadOnly Property IVAColumn() As DataColumn
            Get
                Return dcIVA
            End Get
        End Property

        Public ReadOnly Property CasiPartColumn() As DataColumn
            Get
                Return dcCasiPart
            End Get
        End Property

        ''' <summary>
        ''' Ac1_GGColumn returns the only Int16 column in the Ac1 group; the rest of that group is
        ''' Int64.
        ''' </summary>
        Public ReadOnly Property Ac1_GGColumn() As DataColumn
            Get
                Return dcAc1_GG
            End Get
        End Property

        Public ReadOnly Property Ac1_BeniColumn() As DataColumn
            Get
                Return dcAc1_Beni
            End Get
        End Property

        Public ReadOnly Property Ac1_ImmA10Column() As DataColumn
            Get
                Return dcAc1_ImmA10
            End Get
        End Property

        ''' <summary>
        ''' Ac1_ImmAbColumn returns the Int64 column created between Ac1_ImmA10 and Ac1_Imm in
        ''' InitClass.
        ''' </summary>
        Public ReadOnly Property Ac1_ImmAbColumn() As DataColumn
            Get
                Return dcAc1_ImmAb
            End Get
        End Property


    End Class

#End Region

End Class
