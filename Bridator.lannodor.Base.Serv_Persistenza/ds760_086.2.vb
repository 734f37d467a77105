' Builds the column schema and key of the _760_086 table nested in the ds760_086 dataset.
' InitClass creates each column with its .NET type and, for strings, a length limit, then adds it
' to Columns. The order of the Columns.Add calls fixes every ordinal, so any code that reads by
' index depends on the sequence below. The last step registers a three-column unique constraint
' that also becomes the table's primary key, and it needs all its columns to be added first. The
' dc fields assigned here are the same DataColumn objects that end up in Columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_086
    Inherits DataSetBase

    Partial Public Class _760_086DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Run once on an empty table instance before any row exists. A second run on the same
        ''' instance would fail at the first Columns.Add with a DuplicateNameException, because a
        ''' column named FLAG would already be present. AllowDBNull is turned off only for
        ''' Sys_Identity and Sys_NumDic, and for the three key columns through the constraint at the
        ''' end. Every other column starts each new row as DBNull until a caller writes a value.
        ''' </summary>
        Private Sub InitClass()
            ' The third argument is Nothing, so no column in this table has an expression.
            ' MappingType.Element writes each value as bridator own child element when the data is
            ' serialized to XML. The totals below are therefore stored values that whoever fills
            ' the row must keep consistent; the table computes none of them.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is checked when a value is stored. A one-character string such as "X" is
            ' accepted, but a two-character string raises an ArgumentException, so callers must
            ' shorten or check a value before assigning it.
            dcFLAG.MaxLength = 1
            ' Add appends at the next free ordinal, so FLAG is column 0 and each later Add takes
            ' the following index. Inserting a new column above any existing one would shift the
            ' ordinal of every column after it.
            Me.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Holds at most six characters: a six-character value fits and a seven-character one
            ' is refused. The column type is String, so the table does no parsing or validation of
            ' the content beyond its length.
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Holds at most four characters, and as a String column it gets no format check beyond
            ' that limit.
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property only tags the column for code that reads that entry, and
            ' it enforces nothing by itself. Uniqueness comes from the constraint at the end of
            ' InitClass, whose key also includes Sys_NumArc even though Sys_NumArc has no such
            ' tag.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            ' Holds up to three characters. Together with ChiavePadre (four characters) and
            ' Sys_NumArc (three characters), it makes up the composite key built at the end of
            ' InitClass.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            dcCodComp = New DataColumn("CodComp", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Holds up to ten characters, and a longer string is rejected when assigned, as with
            ' the other limited String columns.
            dcCodComp.MaxLength = 10
            Me.Columns.Add(dcCodComp)

            ' Decimal columns here have no precision or scale setting, so the table stores exactly
            ' the value it is given. Any rounding to a fixed number of decimal places has to be
            ' done before the value is assigned.
            dcCompUnicoPrec = New DataColumn("CompUnicoPrec", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompUnicoPrec)

            dcScaricato = New DataColumn("Scaricato", GetType(String), Nothing, System.Data.MappingType.Element)
            dcScaricato.MaxLength = 1
            Me.Columns.Add(dcScaricato)

            ' Int16 holds -32768 to 32767. Storing a value such as 40000 fails with an exception
            ' rather than wrapping around, so only values inside that range can be kept in this
            ' column.
            dcCalcolo = New DataColumn("Calcolo", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcolo)

            dcA_Base = New DataColumn("A_Base", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_Base)

            dcA_Totale = New DataColumn("A_Totale", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_Totale)

            ' The first of three A-section columns, a count followed by A_Tariffa and A_Compenso.
            ' The same three-column shape appears again further on with the CNM suffix, and it is
            ' also an Int16 count.
            dcA_NumTotQuaComp = New DataColumn("A_NumTotQuaComp", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_NumTotQuaComp)

            dcA_Tariffa = New DataColumn("A_Tariffa", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_Tariffa)

            dcA_Compenso = New DataColumn("A_Compenso", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_Compenso)

            dcA_ImpQuoStudi = New DataColumn("A_ImpQuoStudi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_ImpQuoStudi)

            ' From here, section A stores its amounts as IAcc/IIAcc pairs, with the first column
            ' of each pair before the second. Six groups follow in a row: Ires, Irap, MaggIres,
            ' AddIres, Etica and RedEst. Code that walks them by ordinal can therefore step two
            ' columns at a time until it reaches A_NumTotQuaCompCNM.
            dcA_IresIAcc = New DataColumn("A_IresIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_IresIAcc)

            dcA_IresIIAcc = New DataColumn("A_IresIIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_IresIIAcc)

            dcA_IrapIAcc = New DataColumn("A_IrapIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_IrapIAcc)

            dcA_IrapIIAcc = New DataColumn("A_IrapIIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_IrapIIAcc)

            dcA_MaggIresIAcc = New DataColumn("A_MaggIresIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_MaggIresIAcc)

            dcA_MaggIresIIAcc = New DataColumn("A_MaggIresIIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_MaggIresIIAcc)

            dcA_AddIresIAcc = New DataColumn("A_AddIresIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_AddIresIAcc)

            dcA_AddIresIIAcc = New DataColumn("A_AddIresIIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_AddIresIIAcc)

            dcA_EticaIAcc = New DataColumn("A_EticaIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_EticaIAcc)

            dcA_EticaIIAcc = New DataColumn("A_EticaIIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_EticaIIAcc)

            dcA_RedEstIAcc = New DataColumn("A_RedEstIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_RedEstIAcc)

            dcA_RedEstIIAcc = New DataColumn("A_RedEstIIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_RedEstIIAcc)

            ' This starts the CNM counterpart of the count, tariff and compensation triple
            ' declared earlier. It has the same types in the same order: Int16, then Decimal, then
            ' Decimal.
            dcA_NumTotQuaCompCNM = New DataColumn("A_NumTotQuaCompCNM", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_NumTotQuaCompCNM)

            dcA_TariffaCNM = New DataColumn("A_TariffaCNM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_TariffaCNM)

            dcA_CompensoCNM = New DataColumn("A_CompensoCNM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_CompensoCNM)

            ' The A_ImpQuo amounts resume here after the CNM triple. A_ImpQuoStudi was added
            ' earlier, before the IAcc/IIAcc pairs, so the A_ImpQuo columns do not sit next to
            ' each other by ordinal.
            dcA_ImpQuoCons = New DataColumn("A_ImpQuoCons", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_ImpQuoCons)

            dcA_ImpQuoTrust = New DataColumn("A_ImpQuoTrust", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_ImpQuoTrust)

            dcA_ImpQuoTrasp = New DataColumn("A_ImpQuoTrasp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_ImpQuoTrasp)

            dcA_ImpQuoInvioDicRed = New DataColumn("A_ImpQuoInvioDicRed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_ImpQuoInvioDicRed)

            dcA_ImpQuoInvioDicIrap = New DataColumn("A_ImpQuoInvioDicIrap", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_ImpQuoInvioDicIrap)

            ' Sections B and E share one layout, which is a first amount, then Perc, Minimo,
            ' Massimo, an Int16 CalTotale and a Decimal Totale. Apart from their first column
            ' name, the two blocks line up column for column.
            dcB_ReddEuro = New DataColumn("B_ReddEuro", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcB_ReddEuro)

            dcB_Perc = New DataColumn("B_Perc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcB_Perc)

            dcB_Minimo = New DataColumn("B_Minimo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcB_Minimo)

            dcB_Massimo = New DataColumn("B_Massimo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcB_Massimo)

            ' The type is Int16 rather than Boolean, so the table accepts any value in the Int16
            ' range here. The table does not enforce which of those values callers treat as
            ' meaningful.
            dcB_CalTotale = New DataColumn("B_CalTotale", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcB_CalTotale)

            dcB_Totale = New DataColumn("B_Totale", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcB_Totale)

            ' In section C each Int64 count is followed directly by bridator Decimal amount, except
            ' that C_Totale sits between the RB and RH pairs. The C_Fra columns come afterwards as
            ' a separate block.
            dcC_NumRA = New DataColumn("C_NumRA", GetType(Int64), Nothing, System.Data.MappingType.Element)
            ' Counts in section C are Int64, unlike the Int16 counts in sections A and D, so a C
            ' count can go past 32767 without an error. Converting a C count into a smaller
            ' integer type can overflow.
            Me.Columns.Add(dcC_NumRA)

            dcC_RA = New DataColumn("C_RA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_RA)

            dcC_NumRB = New DataColumn("C_NumRB", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_NumRB)

            dcC_RB = New DataColumn("C_RB", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_RB)

            dcC_Totale = New DataColumn("C_Totale", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Totale)

            dcC_NumRH = New DataColumn("C_NumRH", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_NumRH)

            dcC_RH = New DataColumn("C_RH", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_RH)

            dcC_NumRL = New DataColumn("C_NumRL", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_NumRL)

            dcC_RL = New DataColumn("C_RL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_RL)

            dcC_NumRM = New DataColumn("C_NumRM", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_NumRM)

            dcC_RM = New DataColumn("C_RM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_RM)

            dcC_NumRO = New DataColumn("C_NumRO", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_NumRO)

            dcC_RO = New DataColumn("C_RO", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_RO)

            dcC_NumSoci = New DataColumn("C_NumSoci", GetType(Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_NumSoci)

            dcC_Soci = New DataColumn("C_Soci", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_Soci)

            ' The C_Fra block repeats the codes of the count/amount pairs above in the same order:
            ' RA, RB, RH, RL, RM, RO, Soci. The n-th Fra column therefore matches the n-th pair,
            ' and C_Totale has no Fra counterpart.
            dcC_FraRA = New DataColumn("C_FraRA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_FraRA)

            dcC_FraRB = New DataColumn("C_FraRB", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_FraRB)

            dcC_FraRH = New DataColumn("C_FraRH", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_FraRH)

            dcC_FraRL = New DataColumn("C_FraRL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_FraRL)

            dcC_FraRM = New DataColumn("C_FraRM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_FraRM)

            dcC_FraRO = New DataColumn("C_FraRO", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_FraRO)

            dcC_FraSoci = New DataColumn("C_FraSoci", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcC_FraSoci)

            ' Section D amounts run from D_IC to D_VO, followed by D_Totale. After the total come
            ' four more amounts, D_IS, D_IR, D_RN and D_Studi, and then the block of D_NumMod
            ' counts.
            dcD_IC = New DataColumn("D_IC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_IC)

            dcD_RF = New DataColumn("D_RF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RF)

            dcD_TR = New DataColumn("D_TR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_TR)

            dcD_OP = New DataColumn("D_OP", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_OP)

            dcD_RJ = New DataColumn("D_RJ", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RJ)

            dcD_TN = New DataColumn("D_TN", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_TN)

            dcD_GN = New DataColumn("D_GN", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_GN)

            dcD_GC = New DataColumn("D_GC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_GC)

            dcD_PN = New DataColumn("D_PN", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_PN)

            dcD_CE = New DataColumn("D_CE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_CE)

            dcD_RI = New DataColumn("D_RI", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RI)

            dcD_RM = New DataColumn("D_RM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RM)

            dcD_RQ = New DataColumn("D_RQ", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RQ)

            dcD_RU = New DataColumn("D_RU", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RU)

            dcD_RV = New DataColumn("D_RV", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RV)

            dcD_RK = New DataColumn("D_RK", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RK)

            dcD_RO = New DataColumn("D_RO", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RO)

            dcD_RS = New DataColumn("D_RS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RS)

            dcD_RZ = New DataColumn("D_RZ", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RZ)

            dcD_FC = New DataColumn("D_FC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_FC)

            dcD_RX = New DataColumn("D_RX", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RX)

            dcD_AC = New DataColumn("D_AC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_AC)

            dcD_NF = New DataColumn("D_NF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NF)

            dcD_NR = New DataColumn("D_NR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NR)

            dcD_NX = New DataColumn("D_NX", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NX)

            dcD_NI = New DataColumn("D_NI", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NI)

            dcD_MF = New DataColumn("D_MF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_MF)

            dcD_MR = New DataColumn("D_MR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_MR)

            dcD_MX = New DataColumn("D_MX", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_MX)

            dcD_CN = New DataColumn("D_CN", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_CN)

            dcD_CS = New DataColumn("D_CS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_CS)

            dcD_NE = New DataColumn("D_NE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NE)

            dcD_ME = New DataColumn("D_ME", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_ME)

            dcD_CC = New DataColumn("D_CC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_CC)

            dcD_CK = New DataColumn("D_CK", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_CK)

            dcD_NC = New DataColumn("D_NC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NC)

            dcD_MC = New DataColumn("D_MC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_MC)

            dcD_RA = New DataColumn("D_RA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RA)

            dcD_RB = New DataColumn("D_RB", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RB)

            dcD_RH = New DataColumn("D_RH", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RH)

            dcD_RT = New DataColumn("D_RT", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RT)

            dcD_RL = New DataColumn("D_RL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RL)

            dcD_DI = New DataColumn("D_DI", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_DI)

            dcD_VO = New DataColumn("D_VO", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_VO)

            ' D_Totale is the only D amount that has no D_NumMod partner. Because it sits before
            ' D_IS, the gap between an amount and its count shrinks by one after this column. For
            ' example, D_IC to D_NumModIC is 49 ordinals, while D_IS to D_NumModIS is 48.
            dcD_Totale = New DataColumn("D_Totale", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_Totale)

            dcD_IS = New DataColumn("D_IS", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_IS)

            dcD_IR = New DataColumn("D_IR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_IR)

            dcD_RN = New DataColumn("D_RN", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_RN)

            dcD_Studi = New DataColumn("D_Studi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_Studi)

            ' The D_NumMod counts are Int16 and follow the D amounts in the same code order, from
            ' IC through Studi, skipping only Totale. Each count therefore lines up with its
            ' amount by position within its own block.
            dcD_NumModIC = New DataColumn("D_NumModIC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModIC)

            dcD_NumModRF = New DataColumn("D_NumModRF", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRF)

            dcD_NumModTR = New DataColumn("D_NumModTR", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModTR)

            dcD_NumModOP = New DataColumn("D_NumModOP", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModOP)

            dcD_NumModRJ = New DataColumn("D_NumModRJ", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRJ)

            dcD_NumModTN = New DataColumn("D_NumModTN", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModTN)

            dcD_NumModGN = New DataColumn("D_NumModGN", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModGN)

            dcD_NumModGC = New DataColumn("D_NumModGC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModGC)

            dcD_NumModPN = New DataColumn("D_NumModPN", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModPN)

            dcD_NumModCE = New DataColumn("D_NumModCE", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModCE)

            dcD_NumModRI = New DataColumn("D_NumModRI", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRI)

            dcD_NumModRM = New DataColumn("D_NumModRM", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRM)

            dcD_NumModRQ = New DataColumn("D_NumModRQ", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRQ)

            dcD_NumModRU = New DataColumn("D_NumModRU", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRU)

            dcD_NumModRV = New DataColumn("D_NumModRV", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRV)

            dcD_NumModRK = New DataColumn("D_NumModRK", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRK)

            dcD_NumModRO = New DataColumn("D_NumModRO", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRO)

            dcD_NumModRS = New DataColumn("D_NumModRS", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRS)

            dcD_NumModRZ = New DataColumn("D_NumModRZ", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRZ)

            dcD_NumModFC = New DataColumn("D_NumModFC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModFC)

            dcD_NumModRX = New DataColumn("D_NumModRX", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRX)

            dcD_NumModAC = New DataColumn("D_NumModAC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModAC)

            dcD_NumModNF = New DataColumn("D_NumModNF", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModNF)

            dcD_NumModNR = New DataColumn("D_NumModNR", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModNR)

            dcD_NumModNX = New DataColumn("D_NumModNX", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModNX)

            dcD_NumModNI = New DataColumn("D_NumModNI", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModNI)

            dcD_NumModMF = New DataColumn("D_NumModMF", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModMF)

            dcD_NumModMR = New DataColumn("D_NumModMR", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModMR)

            dcD_NumModMX = New DataColumn("D_NumModMX", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModMX)

            dcD_NumModCN = New DataColumn("D_NumModCN", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModCN)

            dcD_NumModCS = New DataColumn("D_NumModCS", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModCS)

            dcD_NumModNE = New DataColumn("D_NumModNE", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModNE)

            dcD_NumModME = New DataColumn("D_NumModME", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModME)

            dcD_NumModCC = New DataColumn("D_NumModCC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModCC)

            dcD_NumModCK = New DataColumn("D_NumModCK", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModCK)

            dcD_NumModNC = New DataColumn("D_NumModNC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModNC)

            dcD_NumModMC = New DataColumn("D_NumModMC", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModMC)

            dcD_NumModRA = New DataColumn("D_NumModRA", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRA)

            dcD_NumModRB = New DataColumn("D_NumModRB", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRB)

            dcD_NumModRH = New DataColumn("D_NumModRH", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRH)

            dcD_NumModRT = New DataColumn("D_NumModRT", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRT)

            dcD_NumModRL = New DataColumn("D_NumModRL", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRL)

            dcD_NumModDI = New DataColumn("D_NumModDI", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModDI)

            dcD_NumModVO = New DataColumn("D_NumModVO", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModVO)

            dcD_NumModIS = New DataColumn("D_NumModIS", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModIS)

            dcD_NumModIR = New DataColumn("D_NumModIR", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModIR)

            dcD_NumModRN = New DataColumn("D_NumModRN", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModRN)

            ' This is the last count of section D, and it pairs with D_Studi. Section E starts
            ' right after it.
            dcD_NumModStudi = New DataColumn("D_NumModStudi", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcD_NumModStudi)

            ' E_TotCompPos takes the place that B_ReddEuro holds in section B. The five columns
            ' after it follow the same Perc, Minimo, Massimo, CalTotale and Totale order.
            dcE_TotCompPos = New DataColumn("E_TotCompPos", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE_TotCompPos)

            dcE_Perc = New DataColumn("E_Perc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE_Perc)

            dcE_Minimo = New DataColumn("E_Minimo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE_Minimo)

            dcE_Massimo = New DataColumn("E_Massimo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE_Massimo)

            ' Like B_CalTotale, this is an Int16 column placed between the inputs and the total,
            ' so it accepts any value in the Int16 range.
            dcE_CalTotale = New DataColumn("E_CalTotale", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE_CalTotale)

            dcE_Totale = New DataColumn("E_Totale", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcE_Totale)

            ' CalcTot, MaxComp and Compenso come after all five lettered sections and have no
            ' section prefix. CalcTot is another Int16 column, limited to -32768 to 32767.
            dcCalcTot = New DataColumn("CalcTot", GetType(Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcTot)

            dcMaxComp = New DataColumn("MaxComp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMaxComp)

            dcCompenso = New DataColumn("Compenso", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCompenso)

            ' Five one-character columns follow, one for each letter A to E that prefixes the
            ' section columns. Like FLAG, each one rejects any string longer than one character.
            dcComp_A = New DataColumn("Comp_A", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_A.MaxLength = 1
            Me.Columns.Add(dcComp_A)

            dcComp_B = New DataColumn("Comp_B", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_B.MaxLength = 1
            Me.Columns.Add(dcComp_B)

            dcComp_C = New DataColumn("Comp_C", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_C.MaxLength = 1
            Me.Columns.Add(dcComp_C)

            dcComp_D = New DataColumn("Comp_D", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_D.MaxLength = 1
            Me.Columns.Add(dcComp_D)

            dcComp_E = New DataColumn("Comp_E", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_E.MaxLength = 1
            Me.Columns.Add(dcComp_E)

            ' Pagato is a Decimal with no scale setting, and it is stored exactly as assigned.
            dcPagato = New DataColumn("Pagato", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPagato)

            ' A_ImpQuoInvioDicCNM is added after Pagato, not beside the other A_ImpQuoInvioDic
            ' columns. Bridator ordinal is therefore near the end of the table, and positional access
            ' must use that later index.
            dcA_ImpQuoInvioDicCNM = New DataColumn("A_ImpQuoInvioDicCNM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcA_ImpQuoInvioDicCNM)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Because Sys_NumArc is part of the primary key, it cannot stay DBNull when a row is
            ' added. Two rows may share the same ChiavePadre and ChiaveCustom only if their values
            ' here differ.
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            ' A new row gets its value here from the auto-increment counter. The column is not
            ' part of the unique constraint, so nothing in the table prevents an explicitly
            ' written value from repeating one that is already present.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, the first three rows created in a fresh table receive 1, 2
            ' and 3. The counter belongs to this table instance, so another instance starts again
            ' at 1.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, System.Data.MappingType.Element)
            ' This column has no default value and no auto-increment, so a caller must set it
            ' before Rows.Add. Leaving it as DBNull makes Add throw a NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' The final True makes this constraint the primary key, which turns off AllowDBNull on
            ' its three columns. Rows.Find then takes key values in this order: ChiavePadre,
            ' ChiaveCustom, Sys_NumArc. For example, if ("A1","X","001") is present, adding the
            ' same three strings raises a ConstraintException, while ("A1","X","002") is accepted.
            ' The constraint must be added after the three columns, because its columns have to
            ' belong to the table already.
            Constraints.Add(New UniqueConstraint("Uqc760_086", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub

    End Class

End Class
