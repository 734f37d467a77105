' Builds the column layout of one typed data table nested in a typed DataSet. InitClass creates
' each DataColumn, keeps it in a field of the table class, fixes its CLR type and, for strings,
' its maximum length, then adds it to the table's column collection. The columns come in families
' whose name prefixes (X_, I_, Q_Q49_, MS_, Banche, W2_, W_ and the _Magg variants) share suffixes
' and types, so a change to one family often has a parallel in the others. Two system columns and
' a three-column unique constraint, which becomes the primary key, close the method, which must
' run once before rows are loaded.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System.Data.SqlTypes

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_155
    Inherits DataSetBase

    Partial Public Class _760_155DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each column is built with the same four arguments: the name, the type, Nothing for the
        ''' expression so the value is stored rather than computed, and MappingType.Element so the
        ''' value is written as a child element in XML. The order of the Add calls sets each
        ''' column's ordinal, so code that reads columns by index depends on it, and inserting a
        ''' column here moves every later index up by one. A second call on the same table fails on
        ''' the first Add, because a column with that exact name is already present.
        ''' </summary>
        Private Sub InitClass()
            ' MaxLength 1 limits the stored text, so assigning a longer string such as "AB" throws
            ' an ArgumentException instead of being cut to one character.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            ' DatVar and OraVar are plain strings limited to 6 and 4 characters. No format is
            ' checked, so any text that fits is accepted.
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            ' An OraVar value of five characters, such as "12345", is rejected on assignment
            ' because it exceeds the limit of 4.
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            ' FlagEdit has the same shape as FLAG: a string column that accepts at most one
            ' character.
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            ' The "PK" entry in ExtendedProperties is only a marker for code that reads column
            ' metadata. It creates no key and no constraint by itself; the enforced key is the
            ' unique constraint added at the end of the method.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' ExtendedProperties throws if the same key is added twice, so this line can run only
            ' once for a given column.
            dcChiavePadre.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcChiavePadre)

            ' ChiaveCustom is the second of the three key columns. With MaxLength 3, a value such
            ' as "1234" is rejected on assignment.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcChiaveCustom)

            ' Int16 columns accept values from -32768 to 32767. A value outside that range fails
            ' conversion when it is assigned to the row.
            dcCalcAcc = New DataColumn("CalcAcc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcAcc)

            ' Int64 columns hold whole numbers only, while the Decimal columns keep fractions.
            ' For example, 1234.56 stored in X_Acc1 stays 1234.56, but the same value stored
            ' in X_CreDimAcc loses bridator .56.
            dcX_Int70 = New DataColumn("X_Int70", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_Int70)

            ' X_CreIRESDaRX, X_CreIRESDaRX_Magg, W2_CreIRESDaRX and W_CreIRESDaRX are all Int64,
            ' so values copied among them keep the same range.
            dcX_CreIRESDaRX = New DataColumn("X_CreIRESDaRX", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_CreIRESDaRX)

            ' X_CreIRESDaCNM is Int64 like its neighbours, and this method adds no _Magg partner
            ' for it.
            dcX_CreIRESDaCNM = New DataColumn("X_CreIRESDaCNM", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_CreIRESDaCNM)

            dcX_CreDimAcc = New DataColumn("X_CreDimAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_CreDimAcc)

            ' This name starts with a lowercase x, unlike bridator neighbours. Name lookups in
            ' DataColumnCollection ignore case while only one column matches, so
            ' "X_CalcCredIRES" also finds this column.
            dcx_CalcCredIRES = New DataColumn("x_CalcCredIRES", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcx_CalcCredIRES)

            dcX_CreDimAccRUBanche = New DataColumn("X_CreDimAccRUBanche", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_CreDimAccRUBanche)

            dcX_CreDimAccRUDiCui = New DataColumn("X_CreDimAccRUDiCui", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_CreDimAccRUDiCui)

            dcX_CreDimAccRU = New DataColumn("X_CreDimAccRU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_CreDimAccRU)

            ' X_Calc_Acconti is Int16, the same type as x_CalcCredIRES and CalcAcc above.
            dcX_Calc_Acconti = New DataColumn("X_Calc_Acconti", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_Calc_Acconti)

            dcX_ImpSogIrpegCN = New DataColumn("X_ImpSogIrpegCN", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_ImpSogIrpegCN)

            dcX_ImpSogIrpeg = New DataColumn("X_ImpSogIrpeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_ImpSogIrpeg)

            ' From here the X_ family switches to Decimal columns. These hold fractional amounts
            ' exactly, without the binary rounding of Double.
            dcX_Acc98 = New DataColumn("X_Acc98", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_Acc98)

            dcX_Acc1 = New DataColumn("X_Acc1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_Acc1)

            dcX_Acc1_2004Imp = New DataColumn("X_Acc1_2004Imp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_Acc1_2004Imp)

            dcX_Acc2 = New DataColumn("X_Acc2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_Acc2)

            dcX_Acc2_2004Imp = New DataColumn("X_Acc2_2004Imp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_Acc2_2004Imp)

            dcX_IrpCre = New DataColumn("X_IrpCre", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_IrpCre)

            ' The _Magg columns repeat a subset of the X_ columns in the same order, each with the
            ' same type as its base column. For example, X_CreIRESDaRX_Magg is Int64 like
            ' X_CreIRESDaRX, and X_Acc98_Magg is Decimal like X_Acc98. This method adds no _Magg
            ' column for X_Int70, X_CreIRESDaCNM, X_ImpSogIrpegCN or the three RU columns.
            dcX_CreIRESDaRX_Magg = New DataColumn("X_CreIRESDaRX_Magg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_CreIRESDaRX_Magg)

            ' Unlike x_CalcCredIRES, this partner begins with an uppercase X. Code that derives
            ' the _Magg name from the base name and then compares names exactly has to allow for
            ' the different case.
            dcX_CalcCredIRES_Magg = New DataColumn("X_CalcCredIRES_Magg", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_CalcCredIRES_Magg)

            dcX_CreDimAcc_Magg = New DataColumn("X_CreDimAcc_Magg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_CreDimAcc_Magg)

            dcX_Calc_Acconti_Magg = New DataColumn("X_Calc_Acconti_Magg", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_Calc_Acconti_Magg)

            dcX_ImpSogIrpeg_Magg = New DataColumn("X_ImpSogIrpeg_Magg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_ImpSogIrpeg_Magg)

            dcX_Acc98_Magg = New DataColumn("X_Acc98_Magg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_Acc98_Magg)

            dcX_Acc1_Magg = New DataColumn("X_Acc1_Magg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_Acc1_Magg)

            dcX_Acc1_2004Imp_Magg = New DataColumn("X_Acc1_2004Imp_Magg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_Acc1_2004Imp_Magg)

            dcX_Acc2_Magg = New DataColumn("X_Acc2_Magg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_Acc2_Magg)

            dcX_Acc2_2004Imp_Magg = New DataColumn("X_Acc2_2004Imp_Magg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_Acc2_2004Imp_Magg)

            dcX_IrpCre_Magg = New DataColumn("X_IrpCre_Magg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_IrpCre_Magg)

            ' I_CodReg and I_DesReg_Irap are strings limited to 2 and 28 characters, and a longer
            ' value throws on assignment.
            dcI_CodReg = New DataColumn("I_CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcI_CodReg.MaxLength = 2
            MyBase.Columns.Add(dcI_CodReg)

            dcI_DesReg_Irap = New DataColumn("I_DesReg_Irap", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcI_DesReg_Irap.MaxLength = 28
            MyBase.Columns.Add(dcI_DesReg_Irap)

            ' The Int64 amounts of the I_ family are I_CreIrap, I_CreDimAcc, I_ImpAcconto_Rid and
            ' I_TotImpRid_Rid. The _Rid totals from I_AccTot_Rid onward are Decimal.
            dcI_CreIrap = New DataColumn("I_CreIrap", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_CreIrap)

            ' I_CalcCredIRAP and I_FlagCalcAcc_Rid are Int16. Every column in this table with Calc
            ' in its name uses that type.
            dcI_CalcCredIRAP = New DataColumn("I_CalcCredIRAP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_CalcCredIRAP)

            dcI_CreDimAcc = New DataColumn("I_CreDimAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_CreDimAcc)

            dcI_FlagCalcAcc_Rid = New DataColumn("I_FlagCalcAcc_Rid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_FlagCalcAcc_Rid)

            dcI_ImpAcconto_Rid = New DataColumn("I_ImpAcconto_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_ImpAcconto_Rid)

            ' The six I_..._Rid columns that start here are all Decimal, in the order AccTot,
            ' IAccDov, IAccVers, IIAccDov, IIAccVers and CredUtil.
            dcI_AccTot_Rid = New DataColumn("I_AccTot_Rid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_AccTot_Rid)

            dcI_IAccDov_Rid = New DataColumn("I_IAccDov_Rid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_IAccDov_Rid)

            dcI_IAccVers_Rid = New DataColumn("I_IAccVers_Rid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_IAccVers_Rid)

            dcI_IIAccDov_Rid = New DataColumn("I_IIAccDov_Rid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_IIAccDov_Rid)

            dcI_IIAccVers_Rid = New DataColumn("I_IIAccVers_Rid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_IIAccVers_Rid)

            dcI_CredUtil_Rid = New DataColumn("I_CredUtil_Rid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_CredUtil_Rid)

            ' CrTaxEti opens a four-column pattern that CrTasSep and CrAdBanche repeat: an Int64
            ' amount, an Int16 UtiDimFlag, an Int64 UtiDim and a Decimal UtiCom.
            dcCrTaxEti = New DataColumn("CrTaxEti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCrTaxEti)

            dcCrTaxEtiUtiDimFlag = New DataColumn("CrTaxEtiUtiDimFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCrTaxEtiUtiDimFlag)

            dcCrTaxEtiUtiDim = New DataColumn("CrTaxEtiUtiDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCrTaxEtiUtiDim)

            dcCrTaxEtiUtiCom = New DataColumn("CrTaxEtiUtiCom", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCrTaxEtiUtiCom)

            ' CrTasSep follows the CrTaxEti pattern, and its suffixes are spelled the same way.
            dcCrTasSep = New DataColumn("CrTasSep", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCrTasSep)

            dcCrTasSepUtiDimFlag = New DataColumn("CrTasSepUtiDimFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCrTasSepUtiDimFlag)

            dcCrTasSepUtiDim = New DataColumn("CrTasSepUtiDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCrTasSepUtiDim)

            dcCrTasSepUtiCom = New DataColumn("CrTasSepUtiCom", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCrTasSepUtiCom)

            ' Q_Q49_, MS_ and Banche share one layout: an Int64 amount, an Int16 Calc column, then
            ' Decimal AccTot and first and second Acc columns. The amount is named Q_Q49Imposta,
            ' with no underscore after Q49, so lookups must use that exact spelling.
            dcQ_Q49Imposta = New DataColumn("Q_Q49Imposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ_Q49Imposta)

            dcQ_Q49_CalcAcconti = New DataColumn("Q_Q49_CalcAcconti", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ_Q49_CalcAcconti)

            dcQ_Q49_AccTot = New DataColumn("Q_Q49_AccTot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ_Q49_AccTot)

            dcQ_Q49_IAccDov = New DataColumn("Q_Q49_IAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ_Q49_IAccDov)

            dcQ_Q49_IIAccDov = New DataColumn("Q_Q49_IIAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ_Q49_IIAccDov)

            ' The MS_ family uses IAcc and IIAcc where Q_Q49_ and Banche use IAccDov and IIAccDov,
            ' so a name built from another family's pattern will not match here.
            dcMS_ImpDov = New DataColumn("MS_ImpDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMS_ImpDov)

            dcMS_Calc_Acc = New DataColumn("MS_Calc_Acc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMS_Calc_Acc)

            dcMS_AccTot = New DataColumn("MS_AccTot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMS_AccTot)

            dcMS_IAcc = New DataColumn("MS_IAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMS_IAcc)

            dcMS_IIAcc = New DataColumn("MS_IIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMS_IIAcc)

            ' X_TotCreF24_RU is Decimal, although the X_ RU columns above are Int64.
            dcX_TotCreF24_RU = New DataColumn("X_TotCreF24_RU", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_TotCreF24_RU)

            ' The DaVers columns for Q_Q49_ and MS_ are added here, after all the family blocks,
            ' so their ordinals sit apart from the rest of their family. Banche, by contrast, gets
            ' its DaVers columns inside its own block below.
            dcQ_Q49_IAccDaVers = New DataColumn("Q_Q49_IAccDaVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ_Q49_IAccDaVers)

            dcQ_Q49_IIAccDaVers = New DataColumn("Q_Q49_IIAccDaVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ_Q49_IIAccDaVers)

            dcMS_IAccDaVers = New DataColumn("MS_IAccDaVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMS_IAccDaVers)

            dcMS_IIAccDaVers = New DataColumn("MS_IIAccDaVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMS_IIAccDaVers)

            ' I_TotImpRid_Rid sits here, away from the other I_..._Rid columns. This affects only
            ' code that relies on ordinals.
            dcI_TotImpRid_Rid = New DataColumn("I_TotImpRid_Rid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_TotImpRid_Rid)

            ' CrAdBanche is the third user of the CrTaxEti four-column pattern, with the same
            ' types in the same order.
            dcCrAdBanche = New DataColumn("CrAdBanche", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCrAdBanche)

            dcCrAdBancheUtiDimFlag = New DataColumn("CrAdBancheUtiDimFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCrAdBancheUtiDimFlag)

            dcCrAdBancheUtiDim = New DataColumn("CrAdBancheUtiDim", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCrAdBancheUtiDim)

            dcCrAdBancheUtiCom = New DataColumn("CrAdBancheUtiCom", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCrAdBancheUtiCom)

            ' The amount column is BancheImpDov, with no underscore, while every other column of
            ' the family starts with Banche_.
            dcBancheImpDov = New DataColumn("BancheImpDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcBancheImpDov)

            dcBanche_CalcAcconti = New DataColumn("Banche_CalcAcconti", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcBanche_CalcAcconti)

            dcBanche_AccTot = New DataColumn("Banche_AccTot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcBanche_AccTot)

            dcBanche_IAccDov = New DataColumn("Banche_IAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcBanche_IAccDov)

            dcBanche_IIAccDov = New DataColumn("Banche_IIAccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcBanche_IIAccDov)

            dcBanche_IAccDaVers = New DataColumn("Banche_IAccDaVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcBanche_IAccDaVers)

            dcBanche_IIAccDaVers = New DataColumn("Banche_IIAccDaVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcBanche_IIAccDaVers)

            ' The DaVersare columns for X_, I_, X_ _Magg, Banche, Q_Q49_ and MS_ are all Decimal.
            ' W2_DaVersare and W_DaVersare are added later, after their own blocks.
            dcX_DaVersare = New DataColumn("X_DaVersare", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_DaVersare)

            dcI_DaVersare = New DataColumn("I_DaVersare", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_DaVersare)

            dcX_DaVersare_Magg = New DataColumn("X_DaVersare_Magg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_DaVersare_Magg)

            dcBanche_DaVersare = New DataColumn("Banche_DaVersare", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcBanche_DaVersare)

            dcQ_Q49_DaVersare = New DataColumn("Q_Q49_DaVersare", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ_Q49_DaVersare)

            dcMS_DaVersare = New DataColumn("MS_DaVersare", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMS_DaVersare)

            ' IIAccDL124_Calc is Int16 like the other Calc columns, and its companion IIAccDL124
            ' is a one-character string.
            dcIIAccDL124_Calc = New DataColumn("IIAccDL124_Calc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIIAccDL124_Calc)

            dcIIAccDL124 = New DataColumn("IIAccDL124", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIIAccDL124.MaxLength = 1
            MyBase.Columns.Add(dcIIAccDL124)

            ' The W2_ block and the W_ block after it hold the same eleven suffixes in the same
            ' order and with the same types, from CreIRESDaRX (Int64) to IrpCre (Decimal). A
            ' change made to only one block leaves the two out of step.
            dcW2_CreIRESDaRX = New DataColumn("W2_CreIRESDaRX", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW2_CreIRESDaRX)

            dcW2_CalcCredIRES = New DataColumn("W2_CalcCredIRES", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW2_CalcCredIRES)

            dcW2_CreDimAcc = New DataColumn("W2_CreDimAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW2_CreDimAcc)

            dcW2_Calc_Acc = New DataColumn("W2_Calc_Acc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW2_Calc_Acc)

            dcW2_Imposta = New DataColumn("W2_Imposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW2_Imposta)

            dcW2_AccTot = New DataColumn("W2_AccTot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW2_AccTot)

            dcW2_IAcc = New DataColumn("W2_IAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW2_IAcc)

            dcW2_IAccDaVers = New DataColumn("W2_IAccDaVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW2_IAccDaVers)

            dcW2_IIAcc = New DataColumn("W2_IIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW2_IIAcc)

            dcW2_IIAccDaVers = New DataColumn("W2_IIAccDaVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW2_IIAccDaVers)

            dcW2_IrpCre = New DataColumn("W2_IrpCre", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW2_IrpCre)

            ' The W_ block mirrors the W2_ block above column for column. The ordinal of each W_
            ' column is the ordinal of its W2_ partner plus eleven.
            dcW_CreIRESDaRX = New DataColumn("W_CreIRESDaRX", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW_CreIRESDaRX)

            dcW_CalcCredIRES = New DataColumn("W_CalcCredIRES", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW_CalcCredIRES)

            dcW_CreDimAcc = New DataColumn("W_CreDimAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW_CreDimAcc)

            dcW_Calc_Acc = New DataColumn("W_Calc_Acc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW_Calc_Acc)

            dcW_Imposta = New DataColumn("W_Imposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW_Imposta)

            dcW_AccTot = New DataColumn("W_AccTot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW_AccTot)

            dcW_IAcc = New DataColumn("W_IAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW_IAcc)

            dcW_IAccDaVers = New DataColumn("W_IAccDaVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW_IAccDaVers)

            dcW_IIAcc = New DataColumn("W_IIAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW_IIAcc)

            dcW_IIAccDaVers = New DataColumn("W_IIAccDaVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW_IIAccDaVers)

            dcW_IrpCre = New DataColumn("W_IrpCre", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW_IrpCre)

            ' W2_DaVersare and W_DaVersare complete the DaVersare set, giving eight in all, each
            ' of them Decimal.
            dcW2_DaVersare = New DataColumn("W2_DaVersare", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW2_DaVersare)

            dcW_DaVersare = New DataColumn("W_DaVersare", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW_DaVersare)

            ' Eight groups of eight columns follow, one per family, in the order X_, I_, X_ _Magg,
            ' Banche, Q_Q49_, MS_, W2_ and W_. Each group has a one-character flag whose name
            ' varies, one-character Ridetermina_I and Ridetermina flags, then five Decimal
            ' columns: AccRid, IAccDovRid, IIAccDovRid, IAccDaVersRid and IIAccDaVersRid.
            dcX_Acc1_Vers = New DataColumn("X_Acc1_Vers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX_Acc1_Vers.MaxLength = 1
            MyBase.Columns.Add(dcX_Acc1_Vers)

            ' A flag longer than one character, such as "SI", throws on assignment. Any single
            ' character is accepted, because no set of allowed values is enforced.
            dcX_Ridetermina_I = New DataColumn("X_Ridetermina_I", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX_Ridetermina_I.MaxLength = 1
            MyBase.Columns.Add(dcX_Ridetermina_I)

            dcX_Ridetermina = New DataColumn("X_Ridetermina", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX_Ridetermina.MaxLength = 1
            MyBase.Columns.Add(dcX_Ridetermina)

            ' The five Rid amounts are Decimal in every group, so values keep their fractions when
            ' copied from one family to another.
            dcX_AccRid = New DataColumn("X_AccRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_AccRid)

            dcX_IAccDovRid = New DataColumn("X_IAccDovRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_IAccDovRid)

            dcX_IIAccDovRid = New DataColumn("X_IIAccDovRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_IIAccDovRid)

            dcX_IAccDaVersRid = New DataColumn("X_IAccDaVersRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_IAccDaVersRid)

            dcX_IIAccDaVersRid = New DataColumn("X_IIAccDaVersRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_IIAccDaVersRid)

            ' The I_ group's first flag is named I_IAccVers_Rid_Vers, with an extra _Rid, unlike
            ' X_Acc1_Vers, which opens the X_ group.
            dcI_IAccVers_Rid_Vers = New DataColumn("I_IAccVers_Rid_Vers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcI_IAccVers_Rid_Vers.MaxLength = 1
            MyBase.Columns.Add(dcI_IAccVers_Rid_Vers)

            dcI_Ridetermina_I = New DataColumn("I_Ridetermina_I", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcI_Ridetermina_I.MaxLength = 1
            MyBase.Columns.Add(dcI_Ridetermina_I)

            dcI_Ridetermina = New DataColumn("I_Ridetermina", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcI_Ridetermina.MaxLength = 1
            MyBase.Columns.Add(dcI_Ridetermina)

            ' I_AccRid and the four columns after it follow the shared five-column order, so code
            ' may address them by the same suffixes used for the X_ group.
            dcI_AccRid = New DataColumn("I_AccRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_AccRid)

            dcI_IAccDovRid = New DataColumn("I_IAccDovRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_IAccDovRid)

            dcI_IIAccDovRid = New DataColumn("I_IIAccDovRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_IIAccDovRid)

            dcI_IAccDaVersRid = New DataColumn("I_IAccDaVersRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_IAccDaVersRid)

            dcI_IIAccDaVersRid = New DataColumn("I_IIAccDaVersRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_IIAccDaVersRid)

            ' The _Magg group opens with X_Acc1_2004Imp_M_Ver, which does not end in _Magg. Its
            ' next two flags put _Magg after Ridetermina_I and Ridetermina.
            dcX_Acc1_2004Imp_M_Ver = New DataColumn("X_Acc1_2004Imp_M_Ver", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX_Acc1_2004Imp_M_Ver.MaxLength = 1
            MyBase.Columns.Add(dcX_Acc1_2004Imp_M_Ver)

            dcX_Ridetermina_I_Magg = New DataColumn("X_Ridetermina_I_Magg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX_Ridetermina_I_Magg.MaxLength = 1
            MyBase.Columns.Add(dcX_Ridetermina_I_Magg)

            dcX_Ridetermina_Magg = New DataColumn("X_Ridetermina_Magg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX_Ridetermina_Magg.MaxLength = 1
            MyBase.Columns.Add(dcX_Ridetermina_Magg)

            dcX_AccRid_Magg = New DataColumn("X_AccRid_Magg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_AccRid_Magg)

            dcX_IAccDovRid_Magg = New DataColumn("X_IAccDovRid_Magg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_IAccDovRid_Magg)

            dcX_IIAccDovRid_Magg = New DataColumn("X_IIAccDovRid_Magg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_IIAccDovRid_Magg)

            dcX_IAccDaVersRid_Magg = New DataColumn("X_IAccDaVersRid_Magg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_IAccDaVersRid_Magg)

            ' This column is named X_IIAccDaVersRid_Mag, and lookups must use that spelling. A
            ' name built from the _Magg pattern of bridator neighbours would not match.
            dcX_IIAccDaVersRid_Mag = New DataColumn("X_IIAccDaVersRid_Mag", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcX_IIAccDaVersRid_Mag)

            ' Banche_IAccDaVe_Vers, and Q_Q49_IAccDaVer_Vers further down, are twenty characters
            ' each and shorter than the DaVers spelling of their families, so lookups need them
            ' exactly as written.
            dcBanche_IAccDaVe_Vers = New DataColumn("Banche_IAccDaVe_Vers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBanche_IAccDaVe_Vers.MaxLength = 1
            MyBase.Columns.Add(dcBanche_IAccDaVe_Vers)

            dcBanche_Ridetermina_I = New DataColumn("Banche_Ridetermina_I", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBanche_Ridetermina_I.MaxLength = 1
            MyBase.Columns.Add(dcBanche_Ridetermina_I)

            dcBanche_Ridetermina = New DataColumn("Banche_Ridetermina", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBanche_Ridetermina.MaxLength = 1
            MyBase.Columns.Add(dcBanche_Ridetermina)

            ' The Banche Rid amounts use the shared suffixes, except the last one.
            dcBanche_AccRid = New DataColumn("Banche_AccRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcBanche_AccRid)

            dcBanche_IAccDovRid = New DataColumn("Banche_IAccDovRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcBanche_IAccDovRid)

            dcBanche_IIAccDovRid = New DataColumn("Banche_IIAccDovRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcBanche_IIAccDovRid)

            dcBanche_IAccDaVersRid = New DataColumn("Banche_IAccDaVersRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcBanche_IAccDaVersRid)

            ' Banche_IIAccDaVersRi ends in Ri, not Rid as in the other groups. Code that appends
            ' Rid to the family prefix to build this name will not find the column.
            dcBanche_IIAccDaVersRi = New DataColumn("Banche_IIAccDaVersRi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcBanche_IIAccDaVersRi)

            dcQ_Q49_IAccDaVer_Vers = New DataColumn("Q_Q49_IAccDaVer_Vers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQ_Q49_IAccDaVer_Vers.MaxLength = 1
            MyBase.Columns.Add(dcQ_Q49_IAccDaVer_Vers)

            dcQ_Q49_Ridetermina_I = New DataColumn("Q_Q49_Ridetermina_I", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQ_Q49_Ridetermina_I.MaxLength = 1
            MyBase.Columns.Add(dcQ_Q49_Ridetermina_I)

            dcQ_Q49_Ridetermina = New DataColumn("Q_Q49_Ridetermina", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcQ_Q49_Ridetermina.MaxLength = 1
            MyBase.Columns.Add(dcQ_Q49_Ridetermina)

            ' The Q_Q49_ Rid amounts keep the full shared suffixes, unlike the flag name that
            ' opens their group.
            dcQ_Q49_AccRid = New DataColumn("Q_Q49_AccRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ_Q49_AccRid)

            dcQ_Q49_IAccDovRid = New DataColumn("Q_Q49_IAccDovRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ_Q49_IAccDovRid)

            dcQ_Q49_IIAccDovRid = New DataColumn("Q_Q49_IIAccDovRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ_Q49_IIAccDovRid)

            dcQ_Q49_IAccDaVersRid = New DataColumn("Q_Q49_IAccDaVersRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ_Q49_IAccDaVersRid)

            dcQ_Q49_IIAccDaVersRid = New DataColumn("Q_Q49_IIAccDaVersRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQ_Q49_IIAccDaVersRid)

            ' MS_IAccDaVers_Vers keeps the full DaVers spelling in its flag name, as do the W2_
            ' and W_ flags that follow.
            dcMS_IAccDaVers_Vers = New DataColumn("MS_IAccDaVers_Vers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMS_IAccDaVers_Vers.MaxLength = 1
            MyBase.Columns.Add(dcMS_IAccDaVers_Vers)

            dcMS_Ridetermina_I = New DataColumn("MS_Ridetermina_I", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMS_Ridetermina_I.MaxLength = 1
            MyBase.Columns.Add(dcMS_Ridetermina_I)

            dcMS_Ridetermina = New DataColumn("MS_Ridetermina", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMS_Ridetermina.MaxLength = 1
            MyBase.Columns.Add(dcMS_Ridetermina)

            ' The MS_ Rid amounts use IAccDovRid and IIAccDovRid, although the family's own base
            ' columns are named MS_IAcc and MS_IIAcc.
            dcMS_AccRid = New DataColumn("MS_AccRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMS_AccRid)

            dcMS_IAccDovRid = New DataColumn("MS_IAccDovRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMS_IAccDovRid)

            dcMS_IIAccDovRid = New DataColumn("MS_IIAccDovRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMS_IIAccDovRid)

            dcMS_IAccDaVersRid = New DataColumn("MS_IAccDaVersRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMS_IAccDaVersRid)

            dcMS_IIAccDaVersRid = New DataColumn("MS_IIAccDaVersRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMS_IIAccDaVersRid)

            dcW2_IAccDaVers_Vers = New DataColumn("W2_IAccDaVers_Vers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcW2_IAccDaVers_Vers.MaxLength = 1
            MyBase.Columns.Add(dcW2_IAccDaVers_Vers)

            dcW2_Ridetermina_I = New DataColumn("W2_Ridetermina_I", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcW2_Ridetermina_I.MaxLength = 1
            MyBase.Columns.Add(dcW2_Ridetermina_I)

            dcW2_Ridetermina = New DataColumn("W2_Ridetermina", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcW2_Ridetermina.MaxLength = 1
            MyBase.Columns.Add(dcW2_Ridetermina)

            ' The W2_ group is the seventh of the eight, with the shared layout and no irregular
            ' names.
            dcW2_AccRid = New DataColumn("W2_AccRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW2_AccRid)

            dcW2_IAccDovRid = New DataColumn("W2_IAccDovRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW2_IAccDovRid)

            dcW2_IIAccDovRid = New DataColumn("W2_IIAccDovRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW2_IIAccDovRid)

            dcW2_IAccDaVersRid = New DataColumn("W2_IAccDaVersRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW2_IAccDaVersRid)

            dcW2_IIAccDaVersRid = New DataColumn("W2_IIAccDaVersRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW2_IIAccDaVersRid)

            dcW_IAccDaVers_Vers = New DataColumn("W_IAccDaVers_Vers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcW_IAccDaVers_Vers.MaxLength = 1
            MyBase.Columns.Add(dcW_IAccDaVers_Vers)

            dcW_Ridetermina_I = New DataColumn("W_Ridetermina_I", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcW_Ridetermina_I.MaxLength = 1
            MyBase.Columns.Add(dcW_Ridetermina_I)

            dcW_Ridetermina = New DataColumn("W_Ridetermina", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcW_Ridetermina.MaxLength = 1
            MyBase.Columns.Add(dcW_Ridetermina)

            ' The W_ group closes the Rid set with the same suffixes as W2_, so the two stay
            ' aligned here as they are in their base blocks.
            dcW_AccRid = New DataColumn("W_AccRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW_AccRid)

            dcW_IAccDovRid = New DataColumn("W_IAccDovRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW_IAccDovRid)

            dcW_IIAccDovRid = New DataColumn("W_IIAccDovRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW_IIAccDovRid)

            dcW_IAccDaVersRid = New DataColumn("W_IAccDaVersRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW_IAccDaVersRid)

            dcW_IIAccDaVersRid = New DataColumn("W_IIAccDaVersRid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcW_IIAccDaVersRid)

            ' SimulaRide is an Int16 column that stands alone, outside the family groups.
            dcSimulaRide = New DataColumn("SimulaRide", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSimulaRide)

            ' Sys_NumArc is the third key column and is limited to three characters. It has no
            ' "PK" extended property, unlike ChiavePadre and ChiaveCustom, so code that reads only
            ' that property sees two key columns while the constraint below uses three.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' AutoIncrement fills this column on each new row, starting at 1 and stepping by 1
            ' (1, 2, 3 ...), and the count is kept per table instance in memory. It is not
            ' part of the unique key and has no unique constraint of bridator own, so rows given
            ' explicit duplicate values are accepted.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False does not affect new rows, because AutoIncrement assigns a value
            ' when each row is created. It comes into play only if a caller stores DBNull in this
            ' column.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' Sys_NumDic is a non-null Int32 with no default and no auto-number. Each row must
            ' therefore get a value before Rows.Add, and a row left at DBNull here is rejected
            ' with a NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' Passing True as the last argument marks this constraint as the primary key. Adding
            ' it sets the table's PrimaryKey to ChiavePadre, ChiaveCustom and Sys_NumArc in that
            ' order and makes those columns non-null, so Rows.Find takes three values in the same
            ' order. Two rows with the same three values, such as "0001", "001" and "001", cannot
            ' both be present: the second add throws a ConstraintException. String matching
            ' follows the table's CaseSensitive setting. The constraint must be added after the
            ' columns, because it may refer only to columns already in this table.
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_155", New DataColumn() { _
                            dcChiavePadre, _
                            dcChiaveCustom, _
                            dcSys_NumArc}, True))

        End Sub

    End Class

End Class
