' Defines the columns and the key of one table nested in the ds760_Obbligatori dataset. InitClass
' creates each column with its .NET type and, for strings, a length cap. It adds the columns to
' the table in a fixed order and keeps each one in a dc field, so later code can reach it without
' a lookup by name. The columns fall into groups that share a name prefix (X_, I_, CrTaxEti,
' CrTasSep, Q_Q49_, MS_, Banche, W2_, W_), and in several groups the same suffix carries the same
' type. After every column exists, a three-column unique constraint flagged as primary key is
' added; it has to come last, because a constraint can only name columns that already belong to
' the table. Option Strict Off lets code here use implicit narrowing conversions and late binding,
' while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Imports System.Collections

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_155DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Builds the whole column set and the unique key of this table, each column kept in bridator dc
        ''' field. Running it a second time on the same table would fail at the first Columns.Add,
        ''' because a column named FLAG would already exist.
        ''' </summary>
        Private Sub InitClass()
            ' Passing Nothing as the expression makes this a stored column rather than a computed
            ' one. MappingType.Element means that XML written from the dataset holds its value as
            ' a child element named FLAG inside each row element. Every column below is built with
            ' these same two arguments, so only the name and the type change from one to the next.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' For string columns the table enforces MaxLength when a value is assigned. Storing
            ' "AB" here raises an ArgumentException, while a single character, an empty string or
            ' DBNull is accepted.
            dcFLAG.MaxLength = 1
            ' A column's ordinal comes from the order of Columns.Add: FLAG is 0, DatVar 1, OraVar
            ' 2, FlagEdit 3, and so on. Code that reads rows by index, and the element order in
            ' written XML, both follow this order, so moving or inserting a line shifts every
            ' later ordinal.
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' A string of up to six characters fits here; a seven-character value is rejected on
            ' assignment, as it is for every MaxLength below.
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Capped at four characters, so a five-character value fails on assignment.
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            ' ChiavePadre is ordinal 4. Together with ChiaveCustom and Sys_NumArc it forms the
            ' unique key added at the end of the method.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only metadata in the column's ExtendedProperties. It does not make
            ' the column a key by itself; that comes from the UniqueConstraint added last. Adding
            ' the same property key twice to one column would throw, because
            ' ExtendedProperties.Add refuses duplicate keys.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            ' A three-character cap. With ChiavePadre at four and Sys_NumArc at three, a key value
            ' never exceeds four characters in any of its parts.
            dcChiaveCustom.MaxLength = 3
            ' This column carries the same "PK" marker as ChiavePadre. Sys_NumArc joins them in
            ' the constraint but is given no such marker.
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            ' Short columns hold whole numbers from -32768 to 32767. A value outside that range,
            ' such as 40000, fails conversion when it is assigned to the row.
            dcCalcAcc = New DataColumn("CalcAcc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcAcc)
            ' Long columns store 64-bit whole numbers. A fractional value is converted on
            ' assignment, with halves rounded to even: 12.5 is stored as 12 and 13.5 as 14.
            dcX_Int70 = New DataColumn("X_Int70", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_Int70)
            dcX_CreIRESDaRX = New DataColumn("X_CreIRESDaRX", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_CreIRESDaRX)
            dcX_CreIRESDaCNM = New DataColumn("X_CreIRESDaCNM", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_CreIRESDaCNM)
            ' X_CreDimAcc is Long. Its _Magg counterpart further down has the same type, which
            ' keeps values copied between the two free of conversion.
            dcX_CreDimAcc = New DataColumn("X_CreDimAcc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_CreDimAcc)
            ' This name starts with a lower-case x, unlike bridator neighbours. Lookups in Columns
            ' ignore case, so "X_CalcCredIRES" still finds this column. XML element names are
            ' case-sensitive, however, and it is written and read as x_CalcCredIRES.
            dcx_CalcCredIRES = New DataColumn("x_CalcCredIRES", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcx_CalcCredIRES)
            ' The three RU columns, including the one with Banche in its name, are all Long and
            ' have no _Magg counterpart.
            dcX_CreDimAccRUBanche = New DataColumn("X_CreDimAccRUBanche", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_CreDimAccRUBanche)
            dcX_CreDimAccRUDiCui = New DataColumn("X_CreDimAccRUDiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_CreDimAccRUDiCui)
            dcX_CreDimAccRU = New DataColumn("X_CreDimAccRU", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_CreDimAccRU)
            ' Short, like the other Calc columns in the groups that follow (x_CalcCredIRES,
            ' I_CalcCredIRAP, W_Calc_Acc and the rest).
            dcX_Calc_Acconti = New DataColumn("X_Calc_Acconti", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_Calc_Acconti)
            dcX_ImpSogIrpegCN = New DataColumn("X_ImpSogIrpegCN", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_ImpSogIrpegCN)
            dcX_ImpSogIrpeg = New DataColumn("X_ImpSogIrpeg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_ImpSogIrpeg)
            ' Decimal columns keep the fractional part exactly. Storing 1234.56 reads back as
            ' 1234.56, where a Long column would have rounded it to 1235.
            dcX_Acc98 = New DataColumn("X_Acc98", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_Acc98)
            dcX_Acc1 = New DataColumn("X_Acc1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_Acc1)
            dcX_Acc1_2004Imp = New DataColumn("X_Acc1_2004Imp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_Acc1_2004Imp)
            dcX_Acc2 = New DataColumn("X_Acc2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_Acc2)
            dcX_Acc2_2004Imp = New DataColumn("X_Acc2_2004Imp", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_Acc2_2004Imp)
            dcX_IrpCre = New DataColumn("X_IrpCre", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_IrpCre)
            ' From here the _Magg columns repeat part of the X_ set one for one with matching
            ' types. For example X_CreIRESDaRX and X_CreIRESDaRX_Magg are both Long, and X_Acc98
            ' and X_Acc98_Magg are both Decimal. The CNM, RU and ImpSogIrpegCN columns have no
            ' _Magg counterpart.
            dcX_CreIRESDaRX_Magg = New DataColumn("X_CreIRESDaRX_Magg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_CreIRESDaRX_Magg)
            ' This name starts with a capital X, while its unsuffixed counterpart starts with a
            ' lower-case x. Appending "_Magg" to the counterpart's name still finds this column by
            ' name, but the two XML element names differ in case at the first letter.
            dcX_CalcCredIRES_Magg = New DataColumn("X_CalcCredIRES_Magg", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_CalcCredIRES_Magg)
            dcX_CreDimAcc_Magg = New DataColumn("X_CreDimAcc_Magg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_CreDimAcc_Magg)
            dcX_Calc_Acconti_Magg = New DataColumn("X_Calc_Acconti_Magg", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_Calc_Acconti_Magg)
            dcX_ImpSogIrpeg_Magg = New DataColumn("X_ImpSogIrpeg_Magg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_ImpSogIrpeg_Magg)
            dcX_Acc98_Magg = New DataColumn("X_Acc98_Magg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_Acc98_Magg)
            dcX_Acc1_Magg = New DataColumn("X_Acc1_Magg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_Acc1_Magg)
            dcX_Acc1_2004Imp_Magg = New DataColumn("X_Acc1_2004Imp_Magg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_Acc1_2004Imp_Magg)
            dcX_Acc2_Magg = New DataColumn("X_Acc2_Magg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_Acc2_Magg)
            dcX_Acc2_2004Imp_Magg = New DataColumn("X_Acc2_2004Imp_Magg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_Acc2_2004Imp_Magg)
            dcX_IrpCre_Magg = New DataColumn("X_IrpCre_Magg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_IrpCre_Magg)
            ' A two-character string. I_DesReg_Irap, two lines below, allows up to 28 characters.
            dcI_CodReg = New DataColumn("I_CodReg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcI_CodReg.MaxLength = 2
            Columns.Add(dcI_CodReg)
            dcI_DesReg_Irap = New DataColumn("I_DesReg_Irap", GetType(String), Nothing, System.Data.MappingType.Element)
            dcI_DesReg_Irap.MaxLength = 28
            Columns.Add(dcI_DesReg_Irap)
            ' The I_ block mixes Long amounts with Short Calc and Flag columns and then, from
            ' I_AccTot_Rid on, Decimal columns that all end in _Rid.
            dcI_CreIrap = New DataColumn("I_CreIrap", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_CreIrap)
            dcI_CalcCredIRAP = New DataColumn("I_CalcCredIRAP", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_CalcCredIRAP)
            dcI_CreDimAcc = New DataColumn("I_CreDimAcc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_CreDimAcc)
            ' Short, so any code that stores a flag value here must keep it within the Short
            ' range.
            dcI_FlagCalcAcc_Rid = New DataColumn("I_FlagCalcAcc_Rid", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_FlagCalcAcc_Rid)
            dcI_ImpAcconto_Rid = New DataColumn("I_ImpAcconto_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_ImpAcconto_Rid)
            dcI_AccTot_Rid = New DataColumn("I_AccTot_Rid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_AccTot_Rid)
            dcI_IAccDov_Rid = New DataColumn("I_IAccDov_Rid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_IAccDov_Rid)
            dcI_IAccVers_Rid = New DataColumn("I_IAccVers_Rid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_IAccVers_Rid)
            dcI_IIAccDov_Rid = New DataColumn("I_IIAccDov_Rid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_IIAccDov_Rid)
            dcI_IIAccVers_Rid = New DataColumn("I_IIAccVers_Rid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_IIAccVers_Rid)
            dcI_CredUtil_Rid = New DataColumn("I_CredUtil_Rid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_CredUtil_Rid)
            ' CrTaxEti starts a four-column shape: a Long amount, a Short UtiDimFlag, a Long
            ' UtiDim and a Decimal UtiCom. CrTasSep directly below and CrAdBanche further down
            ' repeat the same four types in the same order.
            dcCrTaxEti = New DataColumn("CrTaxEti", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCrTaxEti)
            dcCrTaxEtiUtiDimFlag = New DataColumn("CrTaxEtiUtiDimFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCrTaxEtiUtiDimFlag)
            dcCrTaxEtiUtiDim = New DataColumn("CrTaxEtiUtiDim", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCrTaxEtiUtiDim)
            dcCrTaxEtiUtiCom = New DataColumn("CrTaxEtiUtiCom", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCrTaxEtiUtiCom)
            dcCrTasSep = New DataColumn("CrTasSep", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCrTasSep)
            dcCrTasSepUtiDimFlag = New DataColumn("CrTasSepUtiDimFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCrTasSepUtiDimFlag)
            dcCrTasSepUtiDim = New DataColumn("CrTasSepUtiDim", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCrTasSepUtiDim)
            dcCrTasSepUtiCom = New DataColumn("CrTasSepUtiCom", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCrTasSepUtiCom)
            ' The Q_Q49_ group runs Long, Short, Decimal, Decimal, Decimal. Its two DaVers columns
            ' are added later, after the MS_ group, so they are not next to the rest of the group
            ' in ordinal order.
            dcQ_Q49Imposta = New DataColumn("Q_Q49Imposta", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ_Q49Imposta)
            dcQ_Q49_CalcAcconti = New DataColumn("Q_Q49_CalcAcconti", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ_Q49_CalcAcconti)
            dcQ_Q49_AccTot = New DataColumn("Q_Q49_AccTot", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ_Q49_AccTot)
            dcQ_Q49_IAccDov = New DataColumn("Q_Q49_IAccDov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ_Q49_IAccDov)
            dcQ_Q49_IIAccDov = New DataColumn("Q_Q49_IIAccDov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ_Q49_IIAccDov)
            ' The MS_ group uses the same type order as Q_Q49_: a Long amount, a Short Calc column
            ' and three Decimals. Its DaVers columns also come later.
            dcMS_ImpDov = New DataColumn("MS_ImpDov", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMS_ImpDov)
            dcMS_Calc_Acc = New DataColumn("MS_Calc_Acc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMS_Calc_Acc)
            dcMS_AccTot = New DataColumn("MS_AccTot", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMS_AccTot)
            dcMS_IAcc = New DataColumn("MS_IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMS_IAcc)
            dcMS_IIAcc = New DataColumn("MS_IIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMS_IIAcc)
            ' X_TotCreF24_RU sits between the MS_ group and the DaVers columns of Q_Q49_ and MS_.
            ' Its ordinal therefore depends on the exact line order here, not on its prefix.
            dcX_TotCreF24_RU = New DataColumn("X_TotCreF24_RU", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_TotCreF24_RU)
            ' Together these four Decimal columns give the Q_Q49_ and MS_ groups the DaVers pair
            ' that the Banche group gets inside its own block a few lines below.
            dcQ_Q49_IAccDaVers = New DataColumn("Q_Q49_IAccDaVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ_Q49_IAccDaVers)
            dcQ_Q49_IIAccDaVers = New DataColumn("Q_Q49_IIAccDaVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ_Q49_IIAccDaVers)
            dcMS_IAccDaVers = New DataColumn("MS_IAccDaVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMS_IAccDaVers)
            dcMS_IIAccDaVers = New DataColumn("MS_IIAccDaVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMS_IIAccDaVers)
            ' I_TotImpRid_Rid is Long, unlike the Decimal _Rid columns of the I_ block above it.
            dcI_TotImpRid_Rid = New DataColumn("I_TotImpRid_Rid", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_TotImpRid_Rid)
            dcCrAdBanche = New DataColumn("CrAdBanche", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCrAdBanche)
            dcCrAdBancheUtiDimFlag = New DataColumn("CrAdBancheUtiDimFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCrAdBancheUtiDimFlag)
            dcCrAdBancheUtiDim = New DataColumn("CrAdBancheUtiDim", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCrAdBancheUtiDim)
            dcCrAdBancheUtiCom = New DataColumn("CrAdBancheUtiCom", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCrAdBancheUtiCom)
            ' The Banche group keeps its seven columns together: a Long amount, a Short Calc
            ' column, then five Decimals, including its own IAccDaVers and IIAccDaVers.
            dcBancheImpDov = New DataColumn("BancheImpDov", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcBancheImpDov)
            dcBanche_CalcAcconti = New DataColumn("Banche_CalcAcconti", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcBanche_CalcAcconti)
            dcBanche_AccTot = New DataColumn("Banche_AccTot", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcBanche_AccTot)
            dcBanche_IAccDov = New DataColumn("Banche_IAccDov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcBanche_IAccDov)
            dcBanche_IIAccDov = New DataColumn("Banche_IIAccDov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcBanche_IIAccDov)
            dcBanche_IAccDaVers = New DataColumn("Banche_IAccDaVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcBanche_IAccDaVers)
            dcBanche_IIAccDaVers = New DataColumn("Banche_IIAccDaVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcBanche_IIAccDaVers)
            ' The DaVersare columns follow: one Decimal each for X_, I_, X_ _Magg, Banche, Q_Q49_
            ' and MS_, in that order. The W2_ and W_ ones come after those two groups, further
            ' below.
            dcX_DaVersare = New DataColumn("X_DaVersare", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_DaVersare)
            dcI_DaVersare = New DataColumn("I_DaVersare", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_DaVersare)
            dcX_DaVersare_Magg = New DataColumn("X_DaVersare_Magg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_DaVersare_Magg)
            dcBanche_DaVersare = New DataColumn("Banche_DaVersare", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcBanche_DaVersare)
            dcQ_Q49_DaVersare = New DataColumn("Q_Q49_DaVersare", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ_Q49_DaVersare)
            dcMS_DaVersare = New DataColumn("MS_DaVersare", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMS_DaVersare)
            ' The Short IIAccDL124_Calc and the one-character IIAccDL124 sit between the DaVersare
            ' block and the W2_ group.
            dcIIAccDL124_Calc = New DataColumn("IIAccDL124_Calc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIIAccDL124_Calc)
            dcIIAccDL124 = New DataColumn("IIAccDL124", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIIAccDL124.MaxLength = 1
            Columns.Add(dcIIAccDL124)
            ' The W2_ group and the W_ group after it each hold the same eleven suffixes with the
            ' same types in the same order. Each runs: CreIRESDaRX Long, CalcCredIRES Short,
            ' CreDimAcc Long, Calc_Acc Short, Imposta Long, then six Decimals from AccTot to
            ' IrpCre.
            dcW2_CreIRESDaRX = New DataColumn("W2_CreIRESDaRX", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW2_CreIRESDaRX)
            dcW2_CalcCredIRES = New DataColumn("W2_CalcCredIRES", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW2_CalcCredIRES)
            dcW2_CreDimAcc = New DataColumn("W2_CreDimAcc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW2_CreDimAcc)
            dcW2_Calc_Acc = New DataColumn("W2_Calc_Acc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW2_Calc_Acc)
            dcW2_Imposta = New DataColumn("W2_Imposta", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW2_Imposta)
            dcW2_AccTot = New DataColumn("W2_AccTot", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW2_AccTot)
            dcW2_IAcc = New DataColumn("W2_IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW2_IAcc)
            dcW2_IAccDaVers = New DataColumn("W2_IAccDaVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW2_IAccDaVers)
            dcW2_IIAcc = New DataColumn("W2_IIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW2_IIAcc)
            dcW2_IIAccDaVers = New DataColumn("W2_IIAccDaVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW2_IIAccDaVers)
            dcW2_IrpCre = New DataColumn("W2_IrpCre", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW2_IrpCre)
            ' The W_ group mirrors W2_ column for column, so a name can be moved between the two
            ' groups by swapping the prefix alone.
            dcW_CreIRESDaRX = New DataColumn("W_CreIRESDaRX", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW_CreIRESDaRX)
            dcW_CalcCredIRES = New DataColumn("W_CalcCredIRES", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW_CalcCredIRES)
            dcW_CreDimAcc = New DataColumn("W_CreDimAcc", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW_CreDimAcc)
            dcW_Calc_Acc = New DataColumn("W_Calc_Acc", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW_Calc_Acc)
            dcW_Imposta = New DataColumn("W_Imposta", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW_Imposta)
            dcW_AccTot = New DataColumn("W_AccTot", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW_AccTot)
            dcW_IAcc = New DataColumn("W_IAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW_IAcc)
            dcW_IAccDaVers = New DataColumn("W_IAccDaVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW_IAccDaVers)
            dcW_IIAcc = New DataColumn("W_IIAcc", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW_IIAcc)
            dcW_IIAccDaVers = New DataColumn("W_IIAccDaVers", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW_IIAccDaVers)
            dcW_IrpCre = New DataColumn("W_IrpCre", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW_IrpCre)
            ' These DaVersare columns complete the set begun above, one per W group, and are both
            ' Decimal.
            dcW2_DaVersare = New DataColumn("W2_DaVersare", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW2_DaVersare)
            dcW_DaVersare = New DataColumn("W_DaVersare", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW_DaVersare)
            ' Each of eight groups now gets an eight-column block in the same pattern: a
            ' one-character flag, the one-character Ridetermina_I and Ridetermina, then five
            ' Decimals (AccRid, IAccDovRid, IIAccDovRid, IAccDaVersRid, IIAccDaVersRid). The order
            ' is X_, I_, X_ _Magg, Banche, Q_Q49_, MS_, W2_ and W_.
            dcX_Acc1_Vers = New DataColumn("X_Acc1_Vers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX_Acc1_Vers.MaxLength = 1
            Columns.Add(dcX_Acc1_Vers)
            dcX_Ridetermina_I = New DataColumn("X_Ridetermina_I", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX_Ridetermina_I.MaxLength = 1
            Columns.Add(dcX_Ridetermina_I)
            dcX_Ridetermina = New DataColumn("X_Ridetermina", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX_Ridetermina.MaxLength = 1
            Columns.Add(dcX_Ridetermina)
            dcX_AccRid = New DataColumn("X_AccRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_AccRid)
            dcX_IAccDovRid = New DataColumn("X_IAccDovRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_IAccDovRid)
            dcX_IIAccDovRid = New DataColumn("X_IIAccDovRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_IIAccDovRid)
            dcX_IAccDaVersRid = New DataColumn("X_IAccDaVersRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_IAccDaVersRid)
            dcX_IIAccDaVersRid = New DataColumn("X_IIAccDaVersRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_IIAccDaVersRid)
            ' In the I_ block the opening flag is named I_IAccVers_Rid_Vers rather than following
            ' the X_Acc1_Vers pattern, so it cannot be found by swapping prefixes.
            dcI_IAccVers_Rid_Vers = New DataColumn("I_IAccVers_Rid_Vers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcI_IAccVers_Rid_Vers.MaxLength = 1
            Columns.Add(dcI_IAccVers_Rid_Vers)
            dcI_Ridetermina_I = New DataColumn("I_Ridetermina_I", GetType(String), Nothing, System.Data.MappingType.Element)
            dcI_Ridetermina_I.MaxLength = 1
            Columns.Add(dcI_Ridetermina_I)
            dcI_Ridetermina = New DataColumn("I_Ridetermina", GetType(String), Nothing, System.Data.MappingType.Element)
            dcI_Ridetermina.MaxLength = 1
            Columns.Add(dcI_Ridetermina)
            dcI_AccRid = New DataColumn("I_AccRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_AccRid)
            dcI_IAccDovRid = New DataColumn("I_IAccDovRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_IAccDovRid)
            dcI_IIAccDovRid = New DataColumn("I_IIAccDovRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_IIAccDovRid)
            dcI_IAccDaVersRid = New DataColumn("I_IAccDaVersRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_IAccDaVersRid)
            dcI_IIAccDaVersRid = New DataColumn("I_IIAccDaVersRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcI_IIAccDaVersRid)
            ' This 20-character name opens the _Magg block. It ends in _M_Ver rather than _Magg,
            ' so a name built by adding "_Magg" to an X_ name will not match it.
            dcX_Acc1_2004Imp_M_Ver = New DataColumn("X_Acc1_2004Imp_M_Ver", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX_Acc1_2004Imp_M_Ver.MaxLength = 1
            Columns.Add(dcX_Acc1_2004Imp_M_Ver)
            dcX_Ridetermina_I_Magg = New DataColumn("X_Ridetermina_I_Magg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX_Ridetermina_I_Magg.MaxLength = 1
            Columns.Add(dcX_Ridetermina_I_Magg)
            dcX_Ridetermina_Magg = New DataColumn("X_Ridetermina_Magg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX_Ridetermina_Magg.MaxLength = 1
            Columns.Add(dcX_Ridetermina_Magg)
            dcX_AccRid_Magg = New DataColumn("X_AccRid_Magg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_AccRid_Magg)
            dcX_IAccDovRid_Magg = New DataColumn("X_IAccDovRid_Magg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_IAccDovRid_Magg)
            dcX_IIAccDovRid_Magg = New DataColumn("X_IIAccDovRid_Magg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_IIAccDovRid_Magg)
            dcX_IAccDaVersRid_Magg = New DataColumn("X_IAccDaVersRid_Magg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_IAccDaVersRid_Magg)
            ' This one ends in _Mag, while its sibling X_IAccDaVersRid_Magg above ends in _Magg.
            ' Both names are 20 characters. A lookup by name returns Nothing unless this exact
            ' spelling is used.
            dcX_IIAccDaVersRid_Mag = New DataColumn("X_IIAccDaVersRid_Mag", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcX_IIAccDaVersRid_Mag)
            ' Banche_IAccDaVe_Vers, like its sibling Banche_IIAccDaVersRi below, is exactly 20
            ' characters and shortens the suffix used by the other groups.
            dcBanche_IAccDaVe_Vers = New DataColumn("Banche_IAccDaVe_Vers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcBanche_IAccDaVe_Vers.MaxLength = 1
            Columns.Add(dcBanche_IAccDaVe_Vers)
            dcBanche_Ridetermina_I = New DataColumn("Banche_Ridetermina_I", GetType(String), Nothing, System.Data.MappingType.Element)
            dcBanche_Ridetermina_I.MaxLength = 1
            Columns.Add(dcBanche_Ridetermina_I)
            dcBanche_Ridetermina = New DataColumn("Banche_Ridetermina", GetType(String), Nothing, System.Data.MappingType.Element)
            dcBanche_Ridetermina.MaxLength = 1
            Columns.Add(dcBanche_Ridetermina)
            dcBanche_AccRid = New DataColumn("Banche_AccRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcBanche_AccRid)
            dcBanche_IAccDovRid = New DataColumn("Banche_IAccDovRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcBanche_IAccDovRid)
            dcBanche_IIAccDovRid = New DataColumn("Banche_IIAccDovRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcBanche_IIAccDovRid)
            dcBanche_IAccDaVersRid = New DataColumn("Banche_IAccDaVersRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcBanche_IAccDaVersRid)
            ' Ends in "Ri", not "Rid". Code that builds the name from the pattern of the other
            ' groups gets Nothing back from a lookup in Columns.
            dcBanche_IIAccDaVersRi = New DataColumn("Banche_IIAccDaVersRi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcBanche_IIAccDaVersRi)
            ' The Q_Q49_ flag is Q_Q49_IAccDaVer_Vers, 20 characters long, while the rest of its
            ' block uses the full suffixes.
            dcQ_Q49_IAccDaVer_Vers = New DataColumn("Q_Q49_IAccDaVer_Vers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcQ_Q49_IAccDaVer_Vers.MaxLength = 1
            Columns.Add(dcQ_Q49_IAccDaVer_Vers)
            dcQ_Q49_Ridetermina_I = New DataColumn("Q_Q49_Ridetermina_I", GetType(String), Nothing, System.Data.MappingType.Element)
            dcQ_Q49_Ridetermina_I.MaxLength = 1
            Columns.Add(dcQ_Q49_Ridetermina_I)
            dcQ_Q49_Ridetermina = New DataColumn("Q_Q49_Ridetermina", GetType(String), Nothing, System.Data.MappingType.Element)
            dcQ_Q49_Ridetermina.MaxLength = 1
            Columns.Add(dcQ_Q49_Ridetermina)
            dcQ_Q49_AccRid = New DataColumn("Q_Q49_AccRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ_Q49_AccRid)
            dcQ_Q49_IAccDovRid = New DataColumn("Q_Q49_IAccDovRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ_Q49_IAccDovRid)
            dcQ_Q49_IIAccDovRid = New DataColumn("Q_Q49_IIAccDovRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ_Q49_IIAccDovRid)
            dcQ_Q49_IAccDaVersRid = New DataColumn("Q_Q49_IAccDaVersRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ_Q49_IAccDaVersRid)
            dcQ_Q49_IIAccDaVersRid = New DataColumn("Q_Q49_IIAccDaVersRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQ_Q49_IIAccDaVersRid)
            ' The MS_, W2_ and W_ blocks use IAccDaVers_Vers for their opening flag and full names
            ' throughout.
            dcMS_IAccDaVers_Vers = New DataColumn("MS_IAccDaVers_Vers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMS_IAccDaVers_Vers.MaxLength = 1
            Columns.Add(dcMS_IAccDaVers_Vers)
            dcMS_Ridetermina_I = New DataColumn("MS_Ridetermina_I", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMS_Ridetermina_I.MaxLength = 1
            Columns.Add(dcMS_Ridetermina_I)
            dcMS_Ridetermina = New DataColumn("MS_Ridetermina", GetType(String), Nothing, System.Data.MappingType.Element)
            dcMS_Ridetermina.MaxLength = 1
            Columns.Add(dcMS_Ridetermina)
            dcMS_AccRid = New DataColumn("MS_AccRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMS_AccRid)
            dcMS_IAccDovRid = New DataColumn("MS_IAccDovRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMS_IAccDovRid)
            dcMS_IIAccDovRid = New DataColumn("MS_IIAccDovRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMS_IIAccDovRid)
            dcMS_IAccDaVersRid = New DataColumn("MS_IAccDaVersRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMS_IAccDaVersRid)
            dcMS_IIAccDaVersRid = New DataColumn("MS_IIAccDaVersRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcMS_IIAccDaVersRid)
            dcW2_IAccDaVers_Vers = New DataColumn("W2_IAccDaVers_Vers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcW2_IAccDaVers_Vers.MaxLength = 1
            Columns.Add(dcW2_IAccDaVers_Vers)
            dcW2_Ridetermina_I = New DataColumn("W2_Ridetermina_I", GetType(String), Nothing, System.Data.MappingType.Element)
            dcW2_Ridetermina_I.MaxLength = 1
            Columns.Add(dcW2_Ridetermina_I)
            dcW2_Ridetermina = New DataColumn("W2_Ridetermina", GetType(String), Nothing, System.Data.MappingType.Element)
            dcW2_Ridetermina.MaxLength = 1
            Columns.Add(dcW2_Ridetermina)
            dcW2_AccRid = New DataColumn("W2_AccRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW2_AccRid)
            dcW2_IAccDovRid = New DataColumn("W2_IAccDovRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW2_IAccDovRid)
            dcW2_IIAccDovRid = New DataColumn("W2_IIAccDovRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW2_IIAccDovRid)
            dcW2_IAccDaVersRid = New DataColumn("W2_IAccDaVersRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW2_IAccDaVersRid)
            dcW2_IIAccDaVersRid = New DataColumn("W2_IIAccDaVersRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW2_IIAccDaVersRid)
            dcW_IAccDaVers_Vers = New DataColumn("W_IAccDaVers_Vers", GetType(String), Nothing, System.Data.MappingType.Element)
            dcW_IAccDaVers_Vers.MaxLength = 1
            Columns.Add(dcW_IAccDaVers_Vers)
            dcW_Ridetermina_I = New DataColumn("W_Ridetermina_I", GetType(String), Nothing, System.Data.MappingType.Element)
            dcW_Ridetermina_I.MaxLength = 1
            Columns.Add(dcW_Ridetermina_I)
            dcW_Ridetermina = New DataColumn("W_Ridetermina", GetType(String), Nothing, System.Data.MappingType.Element)
            dcW_Ridetermina.MaxLength = 1
            Columns.Add(dcW_Ridetermina)
            dcW_AccRid = New DataColumn("W_AccRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW_AccRid)
            dcW_IAccDovRid = New DataColumn("W_IAccDovRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW_IAccDovRid)
            dcW_IIAccDovRid = New DataColumn("W_IIAccDovRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW_IIAccDovRid)
            dcW_IAccDaVersRid = New DataColumn("W_IAccDaVersRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW_IAccDaVersRid)
            dcW_IIAccDaVersRid = New DataColumn("W_IIAccDaVersRid", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcW_IIAccDaVersRid)
            ' SimulaRide is Short and stands alone, outside any prefix group, just before the Sys_
            ' columns.
            dcSimulaRide = New DataColumn("SimulaRide", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSimulaRide)
            ' Sys_NumArc is the third key column. Becoming part of the primary key at the end of
            ' the method makes it non-null, so every row must set it to a string of at most three
            ' characters.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' AllowDBNull False means the column can never hold DBNull.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' The table fills this column for each new row: with seed 1 and step 1, the first row
            ' added gets 1, the next 2, then 3.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            ' Sys_NumDic also refuses DBNull but has no auto-increment or default, so adding a row
            ' without setting it throws NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' The final True marks the constraint as the table's primary key, which makes
            ' ChiavePadre, ChiaveCustom and Sys_NumArc non-nullable and unique together. A second
            ' row with the same three values, such as "A001", "001", "001", raises
            ' ConstraintException when constraints are enforced, while changing any one of the
            ' three is enough. Whether "a001" and "A001" count as equal follows the table's
            ' CaseSensitive setting.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_155", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub

    End Class

End Class
