' Defines the schema of a typed ADO.NET table nested in the ds760_087 data set. InitClass creates
' every column with its CLR type and, for strings, a maximum length, then adds them to Columns in
' a fixed order. It finishes with a three-column unique constraint that also becomes the table's
' primary key. The dc… fields that InitClass assigns are the shared state: the read-only …Column
' properties return those same DataColumn objects, so they return Nothing until InitClass has run.
' Values are checked by ADO.NET on assignment and on Rows.Add, not by code here.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Collections
Imports System.ComponentModel

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_087
    Inherits DataSetBase

    #Region " CLASSE TABELLA "

	Partial Public Class _760_087DataTable
        Inherits DataTableBase
        Implements IEnumerable
		
		#Region " Metodi di Inizializzazione "
		
		''' <summary>
		''' Builds the whole schema in one pass. The order of the Columns.Add calls fixes each
		''' column's ordinal, so row(0) is FLAG, row(1) is DatVar, and so on; inserting a column in
		''' the middle shifts every later ordinal and breaks any index-based access. Running it a
		''' second time on the same table fails, because adding another column named FLAG raises
		''' DuplicateNameException.
		''' </summary>
		Private Sub InitClass()
			
			' Every column is built with no expression (Nothing) and MappingType.Element. Each
			' therefore holds stored data rather than a computed value, and WriteXml writes it as
			' a child element rather than an attribute.
			Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            ' MaxLength is enforced on assignment: setting FLAG to "AB" raises an
            ' ArgumentException instead of truncating. Nothing and DBNull are still accepted,
            ' since AllowDBNull keeps its default of True on this column.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
			Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            ' DatVar takes at most 6 characters and OraVar at most 4. Both are plain strings, so
            ' the table does no date or time parsing or validation of their content.
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
			Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
			Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
			Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only metadata in ExtendedProperties, and ADO.NET itself ignores
            ' it. Only code that reads this property acts on it; the actual uniqueness comes from
            ' the constraint added at the end of InitClass.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            ' ChiaveCustom gets the same "PK" flag as ChiavePadre, but Sys_NumArc does not,
            ' although the constraint covers all three columns. Code that builds a key from the
            ' flag sees two columns, while Rows.Find needs three values.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            Me.dcCodComp = New DataColumn("CodComp", GetType(System.String), Nothing, MappingType.Element)
            ' CodComp allows up to 10 characters; a longer string raises ArgumentException when
            ' assigned.
            Me.dcCodComp.MaxLength = 10
            Me.Columns.Add(dcCodComp)
            ' Decimal columns keep exact base-10 values, so amounts summed from them pick up no
            ' binary rounding error. No precision or scale limit is set, so any Decimal value is
            ' accepted.
            Me.dcCompUnicoPrec = New DataColumn("CompUnicoPrec", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcCompUnicoPrec)
            Me.dcScaricato = New DataColumn("Scaricato", GetType(System.String), Nothing, MappingType.Element)
            Me.dcScaricato.MaxLength = 1
            Me.Columns.Add(dcScaricato)
            ' Calcolo is Int16, with a range of -32768 to 32767. Assigning 40000 raises an
            ' ArgumentException wrapping the overflow instead of wrapping the number around.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcCalcolo)
            ' From here columns are added in blocks sharing the prefixes A_, B_, C_, D_ and E_.
            ' The prefix is part of the column name, so name lookups such as row("A_Base") must
            ' include it.
            Me.dcA_Base = New DataColumn("A_Base", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_Base)
            Me.dcA_Totale = New DataColumn("A_Totale", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_Totale)
            ' A_NumTotQuaComp is the only Int16 column in the A_ block; every other A_ column is
            ' Decimal.
            Me.dcA_NumTotQuaComp = New DataColumn("A_NumTotQuaComp", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_NumTotQuaComp)
            Me.dcA_Tariffa = New DataColumn("A_Tariffa", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_Tariffa)
            Me.dcA_Compenso = New DataColumn("A_Compenso", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_Compenso)
            Me.dcA_ImpQuoStudi = New DataColumn("A_ImpQuoStudi", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_ImpQuoStudi)
            Me.dcA_IresIAcc = New DataColumn("A_IresIAcc", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_IresIAcc)
            Me.dcA_IresIIAcc = New DataColumn("A_IresIIAcc", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_IresIIAcc)
            Me.dcA_IrapIAcc = New DataColumn("A_IrapIAcc", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_IrapIAcc)
            Me.dcA_IrapIIAcc = New DataColumn("A_IrapIIAcc", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_IrapIIAcc)
            Me.dcA_MaggIresIAcc = New DataColumn("A_MaggIresIAcc", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_MaggIresIAcc)
            Me.dcA_MaggIresIIAcc = New DataColumn("A_MaggIresIIAcc", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_MaggIresIIAcc)
            Me.dcA_EticaIAcc = New DataColumn("A_EticaIAcc", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_EticaIAcc)
            Me.dcA_EticaIIAcc = New DataColumn("A_EticaIIAcc", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_EticaIIAcc)
            Me.dcA_RedEstIAcc = New DataColumn("A_RedEstIAcc", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_RedEstIAcc)
            Me.dcA_RedEstIIAcc = New DataColumn("A_RedEstIIAcc", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_RedEstIIAcc)
            ' A_ImpQuoInvioDicRed and A_ImpQuoInvioDicIrap close the first run of A_ columns. The
            ' remaining A_ columns are added near the end of InitClass, after Pagato.
            Me.dcA_ImpQuoInvioDicRed = New DataColumn("A_ImpQuoInvioDicRed", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_ImpQuoInvioDicRed)
            Me.dcA_ImpQuoInvioDicIrap = New DataColumn("A_ImpQuoInvioDicIrap", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_ImpQuoInvioDicIrap)
            ' The B_ block is five Decimal columns with one Int16, B_CalTotale, placed between
            ' B_Massimo and B_Totale.
            Me.dcB_ReddEuro = New DataColumn("B_ReddEuro", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcB_ReddEuro)
            Me.dcB_Perc = New DataColumn("B_Perc", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcB_Perc)
            Me.dcB_Minimo = New DataColumn("B_Minimo", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcB_Minimo)
            Me.dcB_Massimo = New DataColumn("B_Massimo", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcB_Massimo)
            ' B_CalTotale is Int16 like Calcolo, so it follows the same -32768 to 32767 range
            ' rule.
            Me.dcB_CalTotale = New DataColumn("B_CalTotale", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcB_CalTotale)
            Me.dcB_Totale = New DataColumn("B_Totale", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcB_Totale)
            ' Each C_Num… count is Int64 and is added just before the Decimal C_R… amount with the
            ' same suffix, so the pairs sit at adjacent ordinals. C_Totale breaks the run after
            ' the RB pair, and the RH to RW pairs follow it.
            Me.dcC_NumRA = New DataColumn("C_NumRA", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_NumRA)
            Me.dcC_RA = New DataColumn("C_RA", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_RA)
            Me.dcC_NumRB = New DataColumn("C_NumRB", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_NumRB)
            Me.dcC_RB = New DataColumn("C_RB", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_RB)
            Me.dcC_Totale = New DataColumn("C_Totale", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_Totale)
            Me.dcC_NumRH = New DataColumn("C_NumRH", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_NumRH)
            Me.dcC_RH = New DataColumn("C_RH", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_RH)
            Me.dcC_NumRL = New DataColumn("C_NumRL", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_NumRL)
            Me.dcC_RL = New DataColumn("C_RL", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_RL)
            Me.dcC_NumRM = New DataColumn("C_NumRM", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_NumRM)
            Me.dcC_RM = New DataColumn("C_RM", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_RM)
            Me.dcC_NumRO = New DataColumn("C_NumRO", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_NumRO)
            Me.dcC_RO = New DataColumn("C_RO", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_RO)
            Me.dcC_NumRW = New DataColumn("C_NumRW", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_NumRW)
            Me.dcC_RW = New DataColumn("C_RW", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_RW)
            ' The seven C_Fra… Decimal columns follow all the C_ pairs, in the same suffix order:
            ' RA, RB, RH, RL, RM, RO, RW.
            Me.dcC_FraRA = New DataColumn("C_FraRA", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_FraRA)
            Me.dcC_FraRB = New DataColumn("C_FraRB", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_FraRB)
            Me.dcC_FraRH = New DataColumn("C_FraRH", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_FraRH)
            Me.dcC_FraRL = New DataColumn("C_FraRL", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_FraRL)
            Me.dcC_FraRM = New DataColumn("C_FraRM", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_FraRM)
            Me.dcC_FraRO = New DataColumn("C_FraRO", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_FraRO)
            Me.dcC_FraRW = New DataColumn("C_FraRW", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcC_FraRW)
            ' The D_ block starts with 35 Decimal columns, from D_IE through D_Totale. Each of
            ' them except D_Totale has a matching Int16 D_NumMod… column added afterwards.
            Me.dcD_IE = New DataColumn("D_IE", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_IE)
            Me.dcD_IK = New DataColumn("D_IK", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_IK)
            Me.dcD_RA = New DataColumn("D_RA", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RA)
            Me.dcD_RB = New DataColumn("D_RB", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RB)
            Me.dcD_CE = New DataColumn("D_CE", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_CE)
            Me.dcD_TR = New DataColumn("D_TR", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_TR)
            Me.dcD_RC = New DataColumn("D_RC", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RC)
            Me.dcD_RD = New DataColumn("D_RD", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RD)
            Me.dcD_RE = New DataColumn("D_RE", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RE)
            Me.dcD_RF = New DataColumn("D_RF", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RF)
            Me.dcD_RG = New DataColumn("D_RG", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RG)
            Me.dcD_RS = New DataColumn("D_RS", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RS)
            Me.dcD_RH = New DataColumn("D_RH", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RH)
            Me.dcD_RI = New DataColumn("D_RI", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RI)
            Me.dcD_RK = New DataColumn("D_RK", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RK)
            Me.dcD_RL = New DataColumn("D_RL", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RL)
            Me.dcD_RM = New DataColumn("D_RM", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RM)
            Me.dcD_PN = New DataColumn("D_PN", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_PN)
            Me.dcD_RO = New DataColumn("D_RO", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RO)
            Me.dcD_RQ = New DataColumn("D_RQ", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RQ)
            Me.dcD_RT = New DataColumn("D_RT", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RT)
            Me.dcD_RU = New DataColumn("D_RU", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RU)
            Me.dcD_RX = New DataColumn("D_RX", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RX)
            Me.dcD_RW = New DataColumn("D_RW", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RW)
            Me.dcD_RZ = New DataColumn("D_RZ", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RZ)
            Me.dcD_FC = New DataColumn("D_FC", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_FC)
            Me.dcD_AC = New DataColumn("D_AC", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_AC)
            Me.dcD_DI = New DataColumn("D_DI", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_DI)
            ' In this Decimal run, D_DI and D_VO come before D_IS, D_IR and D_RN. The D_NumMod…
            ' run orders these five differently.
            Me.dcD_VO = New DataColumn("D_VO", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_VO)
            Me.dcD_IS = New DataColumn("D_IS", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_IS)
            Me.dcD_IR = New DataColumn("D_IR", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_IR)
            Me.dcD_RN = New DataColumn("D_RN", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_RN)
            Me.dcD_OP = New DataColumn("D_OP", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_OP)
            Me.dcD_Studi = New DataColumn("D_Studi", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_Studi)
            Me.dcD_Totale = New DataColumn("D_Totale", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_Totale)
            ' The 34 D_NumMod… columns almost repeat the order of the amounts above, but
            ' D_NumModDI and D_NumModVO follow D_NumModRN. Position n in the count run therefore
            ' does not always match position n in the amount run, so pair an amount with its count
            ' by name, not by offset.
            Me.dcD_NumModIE = New DataColumn("D_NumModIE", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModIE)
            Me.dcD_NumModIK = New DataColumn("D_NumModIK", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModIK)
            Me.dcD_NumModRA = New DataColumn("D_NumModRA", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRA)
            Me.dcD_NumModRB = New DataColumn("D_NumModRB", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRB)
            Me.dcD_NumModCE = New DataColumn("D_NumModCE", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModCE)
            Me.dcD_NumModTR = New DataColumn("D_NumModTR", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModTR)
            Me.dcD_NumModRC = New DataColumn("D_NumModRC", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRC)
            Me.dcD_NumModRD = New DataColumn("D_NumModRD", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRD)
            Me.dcD_NumModRE = New DataColumn("D_NumModRE", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRE)
            Me.dcD_NumModRF = New DataColumn("D_NumModRF", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRF)
            Me.dcD_NumModRG = New DataColumn("D_NumModRG", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRG)
            Me.dcD_NumModRS = New DataColumn("D_NumModRS", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRS)
            Me.dcD_NumModRH = New DataColumn("D_NumModRH", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRH)
            Me.dcD_NumModRI = New DataColumn("D_NumModRI", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRI)
            Me.dcD_NumModRK = New DataColumn("D_NumModRK", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRK)
            Me.dcD_NumModRL = New DataColumn("D_NumModRL", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRL)
            Me.dcD_NumModRM = New DataColumn("D_NumModRM", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRM)
            Me.dcD_NumModPN = New DataColumn("D_NumModPN", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModPN)
            Me.dcD_NumModRO = New DataColumn("D_NumModRO", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRO)
            Me.dcD_NumModRQ = New DataColumn("D_NumModRQ", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRQ)
            Me.dcD_NumModRT = New DataColumn("D_NumModRT", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRT)
            Me.dcD_NumModRU = New DataColumn("D_NumModRU", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRU)
            Me.dcD_NumModRX = New DataColumn("D_NumModRX", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRX)
            Me.dcD_NumModRW = New DataColumn("D_NumModRW", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRW)
            Me.dcD_NumModRZ = New DataColumn("D_NumModRZ", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRZ)
            Me.dcD_NumModFC = New DataColumn("D_NumModFC", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModFC)
            Me.dcD_NumModAC = New DataColumn("D_NumModAC", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModAC)
            Me.dcD_NumModIS = New DataColumn("D_NumModIS", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModIS)
            Me.dcD_NumModIR = New DataColumn("D_NumModIR", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModIR)
            Me.dcD_NumModRN = New DataColumn("D_NumModRN", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModRN)
            ' D_NumModDI and D_NumModVO are the two columns that sit after D_NumModRN, unlike D_DI
            ' and D_VO in the amount run.
            Me.dcD_NumModDI = New DataColumn("D_NumModDI", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModDI)
            Me.dcD_NumModVO = New DataColumn("D_NumModVO", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModVO)
            Me.dcD_NumModOP = New DataColumn("D_NumModOP", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModOP)
            Me.dcD_NumModStudi = New DataColumn("D_NumModStudi", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcD_NumModStudi)
            ' The E_ block mirrors the B_ block: Perc, Minimo, Massimo, an Int16 CalTotale and
            ' Totale. The only difference is that E_TotCompPos comes first instead of B_ReddEuro.
            Me.dcE_TotCompPos = New DataColumn("E_TotCompPos", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcE_TotCompPos)
            Me.dcE_Perc = New DataColumn("E_Perc", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcE_Perc)
            Me.dcE_Minimo = New DataColumn("E_Minimo", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcE_Minimo)
            Me.dcE_Massimo = New DataColumn("E_Massimo", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcE_Massimo)
            Me.dcE_CalTotale = New DataColumn("E_CalTotale", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcE_CalTotale)
            Me.dcE_Totale = New DataColumn("E_Totale", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcE_Totale)
            ' CalcTot is another Int16 column and sits outside the prefixed blocks, like Calcolo.
            Me.dcCalcTot = New DataColumn("CalcTot", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcCalcTot)
            Me.dcMaxComp = New DataColumn("MaxComp", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcMaxComp)
            Me.dcCompenso = New DataColumn("Compenso", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcCompenso)
            ' Comp_A to Comp_E are five single-character string columns, with the same
            ' one-character limit as FLAG and FlagEdit.
            Me.dcComp_A = New DataColumn("Comp_A", GetType(System.String), Nothing, MappingType.Element)
            Me.dcComp_A.MaxLength = 1
            Me.Columns.Add(dcComp_A)
            Me.dcComp_B = New DataColumn("Comp_B", GetType(System.String), Nothing, MappingType.Element)
            Me.dcComp_B.MaxLength = 1
            Me.Columns.Add(dcComp_B)
            Me.dcComp_C = New DataColumn("Comp_C", GetType(System.String), Nothing, MappingType.Element)
            Me.dcComp_C.MaxLength = 1
            Me.Columns.Add(dcComp_C)
            Me.dcComp_D = New DataColumn("Comp_D", GetType(System.String), Nothing, MappingType.Element)
            Me.dcComp_D.MaxLength = 1
            Me.Columns.Add(dcComp_D)
            Me.dcComp_E = New DataColumn("Comp_E", GetType(System.String), Nothing, MappingType.Element)
            Me.dcComp_E.MaxLength = 1
            Me.Columns.Add(dcComp_E)
            ' Pagato is a Decimal column with no prefix, added between the Comp_ flags and the
            ' last A_ columns.
            Me.dcPagato = New DataColumn("Pagato", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcPagato)
            ' These four A_ columns are added after Pagato. Despite their A_ prefix, their
            ' ordinals come at the end of the data columns, not next to the other A_ columns.
            Me.dcA_IVAFEIAcc = New DataColumn("A_IVAFEIAcc", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_IVAFEIAcc)
            Me.dcA_IVAFEIIAcc = New DataColumn("A_IVAFEIIAcc", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_IVAFEIIAcc)
            Me.dcA_IVIEIAcc = New DataColumn("A_IVIEIAcc", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_IVIEIAcc)
            Me.dcA_IVIEIIAcc = New DataColumn("A_IVIEIIAcc", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcA_IVIEIIAcc)

            ' Sys_NumArc holds up to 3 characters and is the third part of the table key. Once the
            ' key constraint is added, this column no longer accepts DBNull.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' ADO.NET fills Sys_Identity in memory for each new row: the first row created gets 1,
            ' the next 2, and so on. AllowDBNull False therefore costs callers nothing here. The
            ' column is not part of the key, so the table itself does not reject duplicate
            ' identities that are set explicitly.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic rejects DBNull but has neither a default nor auto-increment. Every row
            ' must have it assigned before Rows.Add, or the add raises NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' The constraint is added last because a UniqueConstraint can only reference columns
            ' already in this table. Passing True makes it the primary key, which sets PrimaryKey
            ' to these three columns in this order and forces AllowDBNull False on them. For
            ' example, rows ("AB12","X1","001") and ("AB12","X1","002") can coexist, but adding a
            ' second ("AB12","X1","001") raises ConstraintException. Rows.Find takes the values in
            ' the order ChiavePadre, ChiaveCustom, Sys_NumArc.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_087", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
		End Sub
		
		#End Region
		
		#Region " Proprietà "
		
		''' <summary>
		''' Each …Column property returns the field set in InitClass, the same object held in
		''' Columns. Changing its settings, such as MaxLength, therefore changes the table itself,
		''' and the property returns Nothing if read before InitClass has run.
		''' </summary>
		Public ReadOnly Property FLAGColumn() As DataColumn
			Get
				' Lets callers write row(FLAGColumn) instead of the name string, so a renamed
				' column is caught where the field is used rather than at run time.
				Return dcFLAG
			End Get
		End Property
		Public ReadOnly Property DatVarColumn() As DataColumn
			Get
				' Returns the 6-character string column; no date conversion happens through it.
				Return dcDatVar
			End Get
		End Property
		Public ReadOnly Property OraVarColumn() As DataColumn
			Get
				' Returns the 4-character string column; its content is not checked by the table.
				Return dcOraVar
			End Get
		End Property
		Public ReadOnly Property FlagEditColumn() As DataColumn
			Get
				Return dcFlagEdit
			End Get
		End Property
		''' <summary>
		''' Key column: together with ChiaveCustom and Sys_NumArc, bridator value must be unique across
		''' the table's rows.
		''' </summary>
		Public ReadOnly Property ChiavePadreColumn() As DataColumn
			Get
				' Values written through this column must stay within 4 characters and, as part of
				' the primary key, cannot be DBNull.
				Return dcChiavePadre
			End Get
		End Property
		''' <summary>
		''' Key column: together with ChiavePadre and Sys_NumArc, bridator value must be unique across
		''' the table's rows.
		''' </summary>
		Public ReadOnly Property ChiaveCustomColumn() As DataColumn
			Get
				' Values written through this column must stay within 3 characters and, as part of
				' the primary key, cannot be DBNull.
				Return dcChiaveCustom
			End Get
		End Property
		Public ReadOnly Property CodCompColumn() As DataColumn
			Get
				' Returns the 10-character CodComp column; a longer value raises ArgumentException
				' on assignment.
				Return dcCodComp
			End Get
		End Property
		Public ReadOnly Property CompUnicoPrecColumn() As DataColumn
			Get
				' CompUnicoPrec is Decimal, so values read through this column are exact base-10
				' amounts.
				Return dcCompUnicoPrec
			End Get
		End Property
		Public ReadOnly Property ScaricatoColumn() As DataColumn
			Get
				Return dcScaricato
			End Get
		End Property
		Public ReadOnly Property CalcoloColumn() As DataColumn
			Get
				' Returns an Int16 column, so values read from it must be handled as Short; a cast
				' to Integer widens them without loss.
				Return dcCalcolo
			End Get
		End Property
		Public ReadOnly Property A_BaseColumn() As DataColumn
			Get
				Return dcA_Base
			End Get
		End Property
		Public ReadOnly Property A_TotaleColumn() As DataColumn
			Get
				Return dcA_Totale
			End Get
		End Property
		Public ReadOnly Property A_NumTotQuaCompColumn() As DataColumn
			Get
				' The only Int16 column among the A_ accessors; the others all return Decimal
				' columns.
				Return dcA_NumTotQuaComp
			End Get
		End Property
		Public ReadOnly Property A_TariffaColumn() As DataColumn
			Get
				Return dcA_Tariffa
			End Get
		End Property
		Public ReadOnly Property A_CompensoColumn() As DataColumn
			Get
				Return dcA_Compenso
			End Get
		End Property
		Public ReadOnly Property A_ImpQuoStudiColumn() As DataColumn
			Get
				Return dcA_ImpQuoStudi
			End Get
		End Property
		Public ReadOnly Property A_IresIAccColumn() As DataColumn
			Get
				Return dcA_IresIAcc
			End Get
		End Property
		Public ReadOnly Property A_IresIIAccColumn() As DataColumn
			Get
				Return dcA_IresIIAcc
			End Get
		End Property
		Public ReadOnly Property A_IrapIAccColumn() As DataColumn
			Get
				Return dcA_IrapIAcc
			End Get
		End Property
		Public ReadOnly Property A_IrapIIAccColumn() As DataColumn
			Get
				Return dcA_IrapIIAcc
			End Get
		End Property
		Public ReadOnly Property A_MaggIresIAccColumn() As DataColumn
			Get
				' Like the other A_ amounts, this column allows DBNull, so a reader must check for
				' DBNull before converting to Decimal.
				Return dcA_MaggIresIAcc
			End Get
		End Property
		Public ReadOnly Property A_MaggIresIIAccColumn() As DataColumn
			Get
				Return dcA_MaggIresIIAcc
			End Get
		End Property
		Public ReadOnly Property A_EticaIAccColumn() As DataColumn
			Get
				Return dcA_EticaIAcc
			End Get
		End Property
		Public ReadOnly Property A_EticaIIAccColumn() As DataColumn
			Get
				Return dcA_EticaIIAcc
			End Get
		End Property
		Public ReadOnly Property A_RedEstIAccColumn() As DataColumn
			Get
				Return dcA_RedEstIAcc
			End Get
		End Property
		Public ReadOnly Property A_RedEstIIAccColumn() As DataColumn
			Get
				Return dcA_RedEstIIAcc
			End Get
		End Property
		Public ReadOnly Property A_ImpQuoInvioDicRedColumn() As DataColumn
			Get
				' A_ImpQuoInvioDicRed is the last column with an accessor here; any other column
				' must be reached through Columns by name, for example
				' Columns("A_ImpQuoInvioDicIrap").
				Return dcA_ImpQuoInvioDicRed
			End Get
		End Property

		#End Region
								
	End Class
	
	#End Region

End Class
