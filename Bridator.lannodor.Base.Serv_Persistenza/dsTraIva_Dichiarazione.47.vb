' Builds the schema of one data table inside a partial typed data set by creating a long, fixed
' sequence of typed columns and adding them one at a time to the table's own Columns collection.
' Most columns are single-character String flags, text date and time pairs, Short counters and a
' few wider text fields, each with a MaxLength where it is a String. Two key columns are tagged
' through ExtendedProperties, an auto-numbered Integer column and a required Integer column
' follow, and a primary-key UniqueConstraint over three columns is added last. InitClass takes no
' arguments and works only through the dc members it assigns, so it has to run once per table
' instance, before any row is added.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_088DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "Inizializzazione"
        'INIZIO TABELLA IVA088
        Private Sub InitClass()
            ' Columns are appended in exactly this order, so each column's ordinal is bridator position
            ' in this list. Code that reads by ordinal, and WriteXml with MappingType.Element (one
            ' child element per column, in this order), both depend on it. New columns go after
            ' the existing ones, as the unified-table fields near the end do, so that no ordinal
            ' shifts. Passing Nothing as the expression makes every column a stored value rather
            ' than a computed one. No DefaultValue is set anywhere, so each column of a new row
            ' starts as DBNull, not as "" or 0; Sys_Identity is the exception.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies only to String columns. Assigning a longer string throws
            ' ArgumentException instead of truncating, so "AB" into this one-character column
            ' fails. An empty string and DBNull both pass. Every later String column follows the
            ' same rule with bridator own limit.
            dcFLAG.MaxLength = 1
            ' Columns.Add throws DuplicateNameException when a column of the same name is already
            ' present, so a second call to InitClass on the same table stops at this first Add.
            ' Lookups by name such as Columns("flag") still find this upper-case column, because
            ' the column collection falls back to a case-insensitive match when no exact match
            ' exists. FLAG and FlagEdit have different names, so they never collide.
            Me.Columns.Add(dcFLAG)
            ' This first date and time pair is narrower than the pairs added later: DatVar allows
            ' 6 characters and OraVar 4, while pairs such as DatVarVA and OraVarVA allow 8 and 6.
            ' A value written for the later pairs, for example 8 date characters, is rejected if
            ' it is copied here unchanged.
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            ' The flag columns are String, not Boolean, so a reader has to compare text. DBNull,
            ' an empty string and a single space are three different stored values in a
            ' one-character column. A test that only checks for one of them treats the other two
            ' as different states.
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            ' ChiavePadre is the first of the three columns in the UniqueConstraint added at the
            ' end of InitClass. Becoming a primary key column makes it non-nullable, so a new row
            ' has to receive a value here before it is added. With MaxLength 4, "0001" fits and
            ' "12345" is refused.
            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' ExtendedProperties is a plain key-to-value bag that ADO.NET itself never acts on.
            ' This entry therefore adds no constraint, and uniqueness comes only from the
            ' constraint at the end of InitClass. Adding the same "PK" key a second time to the
            ' same column would throw ArgumentException, because keys in the bag have to be
            ' distinct.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)
            ' ChiaveCustom, the second key column, accepts up to 7 characters. The composite key
            ' compares ChiavePadre, ChiaveCustom and Sys_NumArc together, so two rows may share
            ' this value as long as one of the other two key columns differs.
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 7
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            ' Var_Data, Var_Ora and Var_SiglaOp form a date, time and operator triple stored as
            ' text. Sorting or comparing these columns is string ordering. Two dates only order
            ' chronologically when every writer uses the same fixed-width digit layout, since "9"
            ' sorts after "10" as text.
            dcVar_Data = New System.Data.DataColumn("Var_Data", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_Data.MaxLength = 8
            Me.Columns.Add(dcVar_Data)
            dcVar_Ora = New System.Data.DataColumn("Var_Ora", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_Ora.MaxLength = 6
            Me.Columns.Add(dcVar_Ora)
            ' Var_SiglaOp has the same 10-character width as SiglaOpCtrl, SiglaOp_Sta,
            ' SiglaOp_Sca, SiglaOpArch and SiglaOpArch26PR, which are added further on. A value
            ' that fits one of these columns therefore fits all of them.
            dcVar_SiglaOp = New System.Data.DataColumn("Var_SiglaOp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_SiglaOp.MaxLength = 10
            Me.Columns.Add(dcVar_SiglaOp)
            ' Calcolo is Short, so it gets no MaxLength. Giving MaxLength a non-negative value on
            ' a non-String column raises ArgumentException, which is why every Short, Integer and
            ' Long column here skips that step. A Short column holds -32768 to 32767, and a value
            ' outside that range, or one that cannot be converted, raises ArgumentException when
            ' it is assigned.
            dcCalcolo = New System.Data.DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcolo)
            dcPronSta = New System.Data.DataColumn("PronSta", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPronSta.MaxLength = 1
            Me.Columns.Add(dcPronSta)
            ' Messaggi is a Short counter. It is separate from the one-character String column
            ' EseguiMes, from Messaggi26 further down, and from the many StatoMessaggi columns
            ' near the end. None of these columns is linked to another by expression or
            ' constraint.
            dcMessaggi = New System.Data.DataColumn("Messaggi", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMessaggi)
            dcEseguiMes = New System.Data.DataColumn("EseguiMes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcEseguiMes.MaxLength = 1
            Me.Columns.Add(dcEseguiMes)
            dcDaCalcolare = New System.Data.DataColumn("DaCalcolare", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDaCalcolare.MaxLength = 1
            Me.Columns.Add(dcDaCalcolare)
            ' RichA opens the Rich group of 25 columns, which runs through RichP in this order: A,
            ' B, A_S3A, C, D, E, F, F_S1, F_S2, F_S6, H, J, K, VM, VN, L, O, S, V, W, Comp, T, VG,
            ' CS, P. RichQ belongs to the same family but is added much later with the other Q
            ' columns, so it does not sit next to the rest of its group.
            dcRichA = New System.Data.DataColumn("RichA", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichA.MaxLength = 1
            Me.Columns.Add(dcRichA)
            dcRichB = New System.Data.DataColumn("RichB", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichB.MaxLength = 1
            Me.Columns.Add(dcRichB)
            ' The "_S3A" suffix follows bridator base letter here and again in the Comp, Stp and C_Old
            ' groups. The F suffix likewise has three sub-columns: F_S1, F_S2 and F_S6.
            dcRichA_S3A = New System.Data.DataColumn("RichA_S3A", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichA_S3A.MaxLength = 1
            Me.Columns.Add(dcRichA_S3A)
            dcRichC = New System.Data.DataColumn("RichC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichC.MaxLength = 1
            Me.Columns.Add(dcRichC)
            dcRichD = New System.Data.DataColumn("RichD", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichD.MaxLength = 1
            Me.Columns.Add(dcRichD)
            dcRichE = New System.Data.DataColumn("RichE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichE.MaxLength = 1
            Me.Columns.Add(dcRichE)
            dcRichF = New System.Data.DataColumn("RichF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichF.MaxLength = 1
            Me.Columns.Add(dcRichF)
            dcRichF_S1 = New System.Data.DataColumn("RichF_S1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichF_S1.MaxLength = 1
            Me.Columns.Add(dcRichF_S1)
            dcRichF_S2 = New System.Data.DataColumn("RichF_S2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichF_S2.MaxLength = 1
            Me.Columns.Add(dcRichF_S2)
            dcRichF_S6 = New System.Data.DataColumn("RichF_S6", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichF_S6.MaxLength = 1
            Me.Columns.Add(dcRichF_S6)
            dcRichH = New System.Data.DataColumn("RichH", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichH.MaxLength = 1
            Me.Columns.Add(dcRichH)
            dcRichJ = New System.Data.DataColumn("RichJ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichJ.MaxLength = 1
            Me.Columns.Add(dcRichJ)
            dcRichK = New System.Data.DataColumn("RichK", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichK.MaxLength = 1
            Me.Columns.Add(dcRichK)
            ' RichVM and RichVN have two-letter suffixes and sit between RichK and RichL, not at
            ' the end of the group. A loop that assumes one letter after "Rich" misses them, and
            ' so does one that walks single letters in order.
            dcRichVM = New System.Data.DataColumn("RichVM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichVM.MaxLength = 1
            Me.Columns.Add(dcRichVM)
            dcRichVN = New System.Data.DataColumn("RichVN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichVN.MaxLength = 1
            Me.Columns.Add(dcRichVN)
            dcRichL = New System.Data.DataColumn("RichL", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichL.MaxLength = 1
            Me.Columns.Add(dcRichL)
            dcRichO = New System.Data.DataColumn("RichO", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichO.MaxLength = 1
            Me.Columns.Add(dcRichO)
            dcRichS = New System.Data.DataColumn("RichS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichS.MaxLength = 1
            Me.Columns.Add(dcRichS)
            dcRichV = New System.Data.DataColumn("RichV", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichV.MaxLength = 1
            Me.Columns.Add(dcRichV)
            dcRichW = New System.Data.DataColumn("RichW", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichW.MaxLength = 1
            Me.Columns.Add(dcRichW)
            ' RichComp uses the word "Comp" as its suffix inside the Rich group. A search for
            ' columns whose names contain "Comp" therefore also returns this Rich column, along
            ' with the Comp group, the Comp_V group and ChkLst_CompYes.
            dcRichComp = New System.Data.DataColumn("RichComp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichComp.MaxLength = 1
            Me.Columns.Add(dcRichComp)
            dcRichT = New System.Data.DataColumn("RichT", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichT.MaxLength = 1
            Me.Columns.Add(dcRichT)
            ' RichVG and RichCS close the Rich group just before RichP. The same two suffixes also
            ' appear in the Comp group but are absent from the Stp and C_Old groups, so a mapping
            ' from one group to another cannot assume every suffix exists in every group.
            dcRichVG = New System.Data.DataColumn("RichVG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichVG.MaxLength = 1
            Me.Columns.Add(dcRichVG)
            dcRichCS = New System.Data.DataColumn("RichCS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichCS.MaxLength = 1
            Me.Columns.Add(dcRichCS)
            dcRichP = New System.Data.DataColumn("RichP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichP.MaxLength = 1
            Me.Columns.Add(dcRichP)
            ' CompA starts a Comp group that repeats the 25 Rich suffixes in exactly the same
            ' order. Each Comp column therefore stands 25 positions after its Rich counterpart:
            ' counting from RichA, CompA is 25 places on and CompP is 49. Inserting a column into
            ' either group would break that fixed distance.
            dcCompA = New System.Data.DataColumn("CompA", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompA.MaxLength = 1
            Me.Columns.Add(dcCompA)
            dcCompB = New System.Data.DataColumn("CompB", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompB.MaxLength = 1
            Me.Columns.Add(dcCompB)
            dcCompA_S3A = New System.Data.DataColumn("CompA_S3A", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompA_S3A.MaxLength = 1
            Me.Columns.Add(dcCompA_S3A)
            dcCompC = New System.Data.DataColumn("CompC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompC.MaxLength = 1
            Me.Columns.Add(dcCompC)
            dcCompD = New System.Data.DataColumn("CompD", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompD.MaxLength = 1
            Me.Columns.Add(dcCompD)
            dcCompE = New System.Data.DataColumn("CompE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompE.MaxLength = 1
            Me.Columns.Add(dcCompE)
            dcCompF = New System.Data.DataColumn("CompF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompF.MaxLength = 1
            Me.Columns.Add(dcCompF)
            dcCompF_S1 = New System.Data.DataColumn("CompF_S1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompF_S1.MaxLength = 1
            Me.Columns.Add(dcCompF_S1)
            dcCompF_S2 = New System.Data.DataColumn("CompF_S2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompF_S2.MaxLength = 1
            Me.Columns.Add(dcCompF_S2)
            dcCompF_S6 = New System.Data.DataColumn("CompF_S6", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompF_S6.MaxLength = 1
            Me.Columns.Add(dcCompF_S6)
            dcCompH = New System.Data.DataColumn("CompH", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompH.MaxLength = 1
            Me.Columns.Add(dcCompH)
            dcCompJ = New System.Data.DataColumn("CompJ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompJ.MaxLength = 1
            Me.Columns.Add(dcCompJ)
            dcCompK = New System.Data.DataColumn("CompK", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompK.MaxLength = 1
            Me.Columns.Add(dcCompK)
            ' CompVM and CompVN have no underscore, while Comp_VM and Comp_VN further down do. All
            ' four are distinct columns, so the spelling with or without the underscore decides
            ' which one a lookup reaches.
            dcCompVM = New System.Data.DataColumn("CompVM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompVM.MaxLength = 1
            Me.Columns.Add(dcCompVM)
            dcCompVN = New System.Data.DataColumn("CompVN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompVN.MaxLength = 1
            Me.Columns.Add(dcCompVN)
            dcCompL = New System.Data.DataColumn("CompL", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompL.MaxLength = 1
            Me.Columns.Add(dcCompL)
            dcCompO = New System.Data.DataColumn("CompO", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompO.MaxLength = 1
            Me.Columns.Add(dcCompO)
            dcCompS = New System.Data.DataColumn("CompS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompS.MaxLength = 1
            Me.Columns.Add(dcCompS)
            dcCompV = New System.Data.DataColumn("CompV", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompV.MaxLength = 1
            Me.Columns.Add(dcCompV)
            dcCompW = New System.Data.DataColumn("CompW", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompW.MaxLength = 1
            Me.Columns.Add(dcCompW)
            ' CompComp is the Comp-group column for the "Comp" suffix. It is a column in bridator own
            ' right, not the group prefix repeated by mistake in a lookup.
            dcCompComp = New System.Data.DataColumn("CompComp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompComp.MaxLength = 1
            Me.Columns.Add(dcCompComp)
            dcCompT = New System.Data.DataColumn("CompT", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompT.MaxLength = 1
            Me.Columns.Add(dcCompT)
            ' CompVG and Comp_VG, added later, differ only by the underscore. Both exist side by
            ' side, and the table never copies a value from one to the other.
            dcCompVG = New System.Data.DataColumn("CompVG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompVG.MaxLength = 1
            Me.Columns.Add(dcCompVG)
            dcCompCS = New System.Data.DataColumn("CompCS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompCS.MaxLength = 1
            Me.Columns.Add(dcCompCS)
            dcCompP = New System.Data.DataColumn("CompP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompP.MaxLength = 1
            Me.Columns.Add(dcCompP)
            ' Comp_VA opens a group of 24 columns in this order: VA, VB, VC, VD, VE, VF, VG, CS,
            ' VH, VJ, VK, VN, VL, VM, VO, VR, VS, VV, VW, VY, VZ, VX, VT, VP. Comp_VQ joins the
            ' family only later. Because the order is not alphabetical, iterating the names sorted
            ' gives a different sequence than iterating by ordinal.
            dcComp_VA = New System.Data.DataColumn("Comp_VA", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VA.MaxLength = 1
            Me.Columns.Add(dcComp_VA)
            dcComp_VB = New System.Data.DataColumn("Comp_VB", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VB.MaxLength = 1
            Me.Columns.Add(dcComp_VB)
            dcComp_VC = New System.Data.DataColumn("Comp_VC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VC.MaxLength = 1
            Me.Columns.Add(dcComp_VC)
            dcComp_VD = New System.Data.DataColumn("Comp_VD", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VD.MaxLength = 1
            Me.Columns.Add(dcComp_VD)
            dcComp_VE = New System.Data.DataColumn("Comp_VE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VE.MaxLength = 1
            Me.Columns.Add(dcComp_VE)
            dcComp_VF = New System.Data.DataColumn("Comp_VF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VF.MaxLength = 1
            Me.Columns.Add(dcComp_VF)
            dcComp_VG = New System.Data.DataColumn("Comp_VG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VG.MaxLength = 1
            Me.Columns.Add(dcComp_VG)
            ' Comp_CS sits among the Comp_V columns although bridator suffix has no V. A name pattern
            ' of "Comp_V" plus a letter does not reach it.
            dcComp_CS = New System.Data.DataColumn("Comp_CS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_CS.MaxLength = 1
            Me.Columns.Add(dcComp_CS)
            dcComp_VH = New System.Data.DataColumn("Comp_VH", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VH.MaxLength = 1
            Me.Columns.Add(dcComp_VH)
            dcComp_VJ = New System.Data.DataColumn("Comp_VJ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VJ.MaxLength = 1
            Me.Columns.Add(dcComp_VJ)
            dcComp_VK = New System.Data.DataColumn("Comp_VK", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VK.MaxLength = 1
            Me.Columns.Add(dcComp_VK)
            ' Comp_VN is added before Comp_VL and Comp_VM. This is the reverse of the Rich and
            ' Comp groups, where VM comes before VN and both precede L, so a list of positions
            ' taken from one group cannot be reused for this one.
            dcComp_VN = New System.Data.DataColumn("Comp_VN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VN.MaxLength = 1
            Me.Columns.Add(dcComp_VN)
            dcComp_VL = New System.Data.DataColumn("Comp_VL", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VL.MaxLength = 1
            Me.Columns.Add(dcComp_VL)
            dcComp_VM = New System.Data.DataColumn("Comp_VM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VM.MaxLength = 1
            Me.Columns.Add(dcComp_VM)
            dcComp_VO = New System.Data.DataColumn("Comp_VO", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VO.MaxLength = 1
            Me.Columns.Add(dcComp_VO)
            dcComp_VR = New System.Data.DataColumn("Comp_VR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VR.MaxLength = 1
            Me.Columns.Add(dcComp_VR)
            dcComp_VS = New System.Data.DataColumn("Comp_VS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VS.MaxLength = 1
            Me.Columns.Add(dcComp_VS)
            dcComp_VV = New System.Data.DataColumn("Comp_VV", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VV.MaxLength = 1
            Me.Columns.Add(dcComp_VV)
            dcComp_VW = New System.Data.DataColumn("Comp_VW", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VW.MaxLength = 1
            Me.Columns.Add(dcComp_VW)
            dcComp_VY = New System.Data.DataColumn("Comp_VY", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VY.MaxLength = 1
            Me.Columns.Add(dcComp_VY)
            ' Comp_VZ comes before Comp_VX, and Comp_VT and Comp_VP close the group after them.
            ' The end of the group is therefore Z, X, T, P rather than any alphabetical run.
            dcComp_VZ = New System.Data.DataColumn("Comp_VZ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VZ.MaxLength = 1
            Me.Columns.Add(dcComp_VZ)
            dcComp_VX = New System.Data.DataColumn("Comp_VX", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VX.MaxLength = 1
            Me.Columns.Add(dcComp_VX)
            dcComp_VT = New System.Data.DataColumn("Comp_VT", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VT.MaxLength = 1
            Me.Columns.Add(dcComp_VT)
            dcComp_VP = New System.Data.DataColumn("Comp_VP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VP.MaxLength = 1
            Me.Columns.Add(dcComp_VP)
            ' Only four letters get an _Int column: A, E, F and K. A loop over the Comp suffixes
            ' that appends "_Int" finds no column for the other letters, and the lookup returns
            ' Nothing for them instead of a column.
            dcCompA_Int = New System.Data.DataColumn("CompA_Int", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompA_Int.MaxLength = 1
            Me.Columns.Add(dcCompA_Int)
            dcCompE_Int = New System.Data.DataColumn("CompE_Int", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompE_Int.MaxLength = 1
            Me.Columns.Add(dcCompE_Int)
            dcCompF_Int = New System.Data.DataColumn("CompF_Int", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompF_Int.MaxLength = 1
            Me.Columns.Add(dcCompF_Int)
            dcCompK_Int = New System.Data.DataColumn("CompK_Int", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompK_Int.MaxLength = 1
            Me.Columns.Add(dcCompK_Int)
            ' Filler01 and Filler02 are ordinary one-character String columns with the same length
            ' rule as the flags. They take part in XML output and in ordinal positions like any
            ' other column.
            dcFiller01 = New System.Data.DataColumn("Filler01", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFiller01.MaxLength = 1
            Me.Columns.Add(dcFiller01)
            dcFiller02 = New System.Data.DataColumn("Filler02", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFiller02.MaxLength = 1
            Me.Columns.Add(dcFiller02)
            ' The Num and Tot columns are Short counters. None is an expression column, so no
            ' total here is derived from bridator parts.
            dcTotModIva = New System.Data.DataColumn("TotModIva", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' TotModIva is Short. The value 32767 is accepted, while 32768 cannot be converted to
            ' Short and raises ArgumentException when assigned. Counts that could grow past that
            ' limit need a wider column type.
            Me.Columns.Add(dcTotModIva)
            dcNumPrivacy = New System.Data.DataColumn("NumPrivacy", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumPrivacy)
            dcNum26PR = New System.Data.DataColumn("Num26PR", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNum26PR)
            dcNumDistS = New System.Data.DataColumn("NumDistS", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumDistS)
            dcNumB = New System.Data.DataColumn("NumB", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumB)
            dcNumATot = New System.Data.DataColumn("NumATot", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumATot)
            dcNumD1 = New System.Data.DataColumn("NumD1", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumD1)
            dcNumD2 = New System.Data.DataColumn("NumD2", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumD2)
            dcNumDTot = New System.Data.DataColumn("NumDTot", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumDTot)
            dcNumProF = New System.Data.DataColumn("NumProF", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumProF)
            dcNumModBase = New System.Data.DataColumn("NumModBase", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModBase)
            dcNumModAgg = New System.Data.DataColumn("NumModAgg", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumModAgg)
            dcNumN = New System.Data.DataColumn("NumN", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumN)
            ' NumVG_1 and NumVG_2 are added before NumVG itself, and the three are independent
            ' Short columns. Positional code sees the two numbered variants first and the plain
            ' NumVG third.
            dcNumVG_1 = New System.Data.DataColumn("NumVG_1", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumVG_1)
            dcNumVG_2 = New System.Data.DataColumn("NumVG_2", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumVG_2)
            dcNumVG = New System.Data.DataColumn("NumVG", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumVG)
            dcNumVP = New System.Data.DataColumn("NumVP", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumVP)
            ' VarRegime and VersTrimMen are Short, not one-character text like most switches in
            ' this table. A value such as "1" is converted to the number 1 on assignment, and
            ' reads return a Short, not a String.
            dcVarRegime = New System.Data.DataColumn("VarRegime", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVarRegime)
            dcVersTrimMen = New System.Data.DataColumn("VersTrimMen", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVersTrimMen)
            ' Ricalcolo and TipoStampa are one-character text. Writing a two-character code into
            ' either column is refused by the length check rather than cut down to one character.
            dcRicalcolo = New System.Data.DataColumn("Ricalcolo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRicalcolo.MaxLength = 1
            Me.Columns.Add(dcRicalcolo)
            dcTipoStampa = New System.Data.DataColumn("TipoStampa", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTipoStampa.MaxLength = 1
            Me.Columns.Add(dcTipoStampa)
            ' DisplaySt accepts up to 18 characters, which makes it wider than most text columns
            ' in the table and narrower than the Dex and surname columns further down.
            dcDisplaySt = New System.Data.DataColumn("DisplaySt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDisplaySt.MaxLength = 18
            Me.Columns.Add(dcDisplaySt)
            ' DatVarOmn is 8 characters, but bridator time partner OraVarOmn is added much later. The
            ' pair is not adjacent by ordinal.
            dcDatVarOmn = New System.Data.DataColumn("DatVarOmn", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarOmn.MaxLength = 8
            Me.Columns.Add(dcDatVarOmn)
            ' VistoConf is a one-character String. The related names added later differ in type:
            ' FlagEsoneroVistoConf is Short, EsoneroVistoConf is String, and ChkLstB_VistoConfYes
            ' and ChkLstB_VistoConfNo are separate one-character flags. Copying a value between
            ' them crosses a type boundary.
            dcVistoConf = New System.Data.DataColumn("VistoConf", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVistoConf.MaxLength = 1
            Me.Columns.Add(dcVistoConf)
            ' DichPrinc is a single character, while the twenty DichColl columns that follow are 4
            ' characters each. A 4-character code therefore fits a DichColl column but not
            ' DichPrinc.
            dcDichPrinc = New System.Data.DataColumn("DichPrinc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichPrinc.MaxLength = 1
            Me.Columns.Add(dcDichPrinc)
            ' DichColl1 through DichColl20 are twenty separate columns, not an array. Their
            ' numbers are not zero-padded, so a name built as "DichColl" & i for i from 1 to 20
            ' reaches each one. The Altro groups further down use two digits, for example Altro01,
            ' and need padding instead. All twenty share ChiavePadre's width of 4.
            dcDichColl1 = New System.Data.DataColumn("DichColl1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl1.MaxLength = 4
            Me.Columns.Add(dcDichColl1)
            dcDichColl2 = New System.Data.DataColumn("DichColl2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl2.MaxLength = 4
            Me.Columns.Add(dcDichColl2)
            dcDichColl3 = New System.Data.DataColumn("DichColl3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl3.MaxLength = 4
            Me.Columns.Add(dcDichColl3)
            dcDichColl4 = New System.Data.DataColumn("DichColl4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl4.MaxLength = 4
            Me.Columns.Add(dcDichColl4)
            dcDichColl5 = New System.Data.DataColumn("DichColl5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl5.MaxLength = 4
            Me.Columns.Add(dcDichColl5)
            dcDichColl6 = New System.Data.DataColumn("DichColl6", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl6.MaxLength = 4
            Me.Columns.Add(dcDichColl6)
            dcDichColl7 = New System.Data.DataColumn("DichColl7", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl7.MaxLength = 4
            Me.Columns.Add(dcDichColl7)
            dcDichColl8 = New System.Data.DataColumn("DichColl8", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl8.MaxLength = 4
            Me.Columns.Add(dcDichColl8)
            dcDichColl9 = New System.Data.DataColumn("DichColl9", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl9.MaxLength = 4
            Me.Columns.Add(dcDichColl9)
            dcDichColl10 = New System.Data.DataColumn("DichColl10", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl10.MaxLength = 4
            Me.Columns.Add(dcDichColl10)
            dcDichColl11 = New System.Data.DataColumn("DichColl11", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl11.MaxLength = 4
            Me.Columns.Add(dcDichColl11)
            dcDichColl12 = New System.Data.DataColumn("DichColl12", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl12.MaxLength = 4
            Me.Columns.Add(dcDichColl12)
            dcDichColl13 = New System.Data.DataColumn("DichColl13", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl13.MaxLength = 4
            Me.Columns.Add(dcDichColl13)
            dcDichColl14 = New System.Data.DataColumn("DichColl14", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl14.MaxLength = 4
            Me.Columns.Add(dcDichColl14)
            dcDichColl15 = New System.Data.DataColumn("DichColl15", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl15.MaxLength = 4
            Me.Columns.Add(dcDichColl15)
            dcDichColl16 = New System.Data.DataColumn("DichColl16", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl16.MaxLength = 4
            Me.Columns.Add(dcDichColl16)
            dcDichColl17 = New System.Data.DataColumn("DichColl17", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl17.MaxLength = 4
            Me.Columns.Add(dcDichColl17)
            dcDichColl18 = New System.Data.DataColumn("DichColl18", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl18.MaxLength = 4
            Me.Columns.Add(dcDichColl18)
            dcDichColl19 = New System.Data.DataColumn("DichColl19", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl19.MaxLength = 4
            Me.Columns.Add(dcDichColl19)
            dcDichColl20 = New System.Data.DataColumn("DichColl20", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDichColl20.MaxLength = 4
            Me.Columns.Add(dcDichColl20)
            ' DicGiaTras is a Short among text columns, so reads return a number and an unassigned
            ' value comes back as DBNull. A check against a one-character flag does not apply to
            ' it.
            dcDicGiaTras = New System.Data.DataColumn("DicGiaTras", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDicGiaTras)
            ' ProtTel allows 17 characters and ProgrTel 6. ProtAnn and ProgrAnn below repeat the
            ' same widths, so values move between the two pairs without failing the length check.
            dcProtTel = New System.Data.DataColumn("ProtTel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProtTel.MaxLength = 17
            Me.Columns.Add(dcProtTel)
            dcProgrTel = New System.Data.DataColumn("ProgrTel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProgrTel.MaxLength = 6
            Me.Columns.Add(dcProgrTel)
            dcProtAnn = New System.Data.DataColumn("ProtAnn", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProtAnn.MaxLength = 17
            Me.Columns.Add(dcProtAnn)
            dcProgrAnn = New System.Data.DataColumn("ProgrAnn", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProgrAnn.MaxLength = 6
            Me.Columns.Add(dcProgrAnn)
            ' DicErr is one character. Its String type means the table keeps whatever single
            ' character is written, with no check on which characters are allowed.
            dcDicErr = New System.Data.DataColumn("DicErr", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDicErr.MaxLength = 1
            Me.Columns.Add(dcDicErr)
            ' TipoPred is a Short. Bridator DBNull starting value is distinct from 0.
            dcTipoPred = New System.Data.DataColumn("TipoPred", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoPred)
            ' Prosp26PR is a one-character flag. Num26PR, ChkLst_Ric26PRYes, StatoArchModIva26PR
            ' and the Arch26PR date triple share the "26PR" text in their names but are separate
            ' columns with no link enforced between them.
            dcProsp26PR = New System.Data.DataColumn("Prosp26PR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProsp26PR.MaxLength = 1
            Me.Columns.Add(dcProsp26PR)
            ' NumQuaInter and GestF24 are Short counters or codes added among text flags. They
            ' follow the Short range of -32768 to 32767 and do not take a MaxLength.
            dcNumQuaInter = New System.Data.DataColumn("NumQuaInter", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumQuaInter)
            dcCertifTrib = New System.Data.DataColumn("CertifTrib", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCertifTrib.MaxLength = 1
            Me.Columns.Add(dcCertifTrib)
            dcGestF24 = New System.Data.DataColumn("GestF24", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcGestF24)
            ' DatVarVA and OraVarVA follow the 8 and 6 character widths used by every later date
            ' and time pair. Only DatVar and OraVar near the top are narrower.
            dcDatVarVA = New System.Data.DataColumn("DatVarVA", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarVA.MaxLength = 8
            Me.Columns.Add(dcDatVarVA)
            dcOraVarVA = New System.Data.DataColumn("OraVarVA", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarVA.MaxLength = 6
            Me.Columns.Add(dcOraVarVA)
            dcOraVarOmn = New System.Data.DataColumn("OraVarOmn", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarOmn.MaxLength = 6
            Me.Columns.Add(dcOraVarOmn)
            ' Var_DataContab and Var_OraContab use the Var_ prefix style of Var_Data and Var_Ora
            ' but the wider 8 and 6 character limits. The prefix alone does not tell which width
            ' applies.
            dcVar_DataContab = New System.Data.DataColumn("Var_DataContab", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_DataContab.MaxLength = 8
            Me.Columns.Add(dcVar_DataContab)
            dcVar_OraContab = New System.Data.DataColumn("Var_OraContab", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_OraContab.MaxLength = 6
            Me.Columns.Add(dcVar_OraContab)
            ' AvvTelInt, RicAvvTel, BlackOut, AvvAltTelInt and RicAltAvvTel are five independent
            ' one-character flags. Their only shared rule is the one-character limit.
            dcAvvTelInt = New System.Data.DataColumn("AvvTelInt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAvvTelInt.MaxLength = 1
            Me.Columns.Add(dcAvvTelInt)
            dcRicAvvTel = New System.Data.DataColumn("RicAvvTel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRicAvvTel.MaxLength = 1
            Me.Columns.Add(dcRicAvvTel)
            dcBlackOut = New System.Data.DataColumn("BlackOut", GetType(String), Nothing, System.Data.MappingType.Element)
            dcBlackOut.MaxLength = 1
            Me.Columns.Add(dcBlackOut)
            dcAvvAltTelInt = New System.Data.DataColumn("AvvAltTelInt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAvvAltTelInt.MaxLength = 1
            Me.Columns.Add(dcAvvAltTelInt)
            dcRicAltAvvTel = New System.Data.DataColumn("RicAltAvvTel", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRicAltAvvTel.MaxLength = 1
            Me.Columns.Add(dcRicAltAvvTel)
            ' ChkLst_Lett opens the checklist triples, each made of Yes, No and UnNec columns. The
            ' three are independent columns, and no constraint in the table stops more than one of
            ' them being set. Building a name as the prefix plus "Yes", "No" or "UnNec" reaches
            ' most triples, but not every one.
            dcChkLst_LettYes = New System.Data.DataColumn("ChkLst_LettYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LettYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_LettYes)
            dcChkLst_LettNo = New System.Data.DataColumn("ChkLst_LettNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LettNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_LettNo)
            dcChkLst_LettUnNec = New System.Data.DataColumn("ChkLst_LettUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LettUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_LettUnNec)
            dcChkLst_DocYes = New System.Data.DataColumn("ChkLst_DocYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_DocYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_DocYes)
            dcChkLst_DocNo = New System.Data.DataColumn("ChkLst_DocNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_DocNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_DocNo)
            dcChkLst_DocUnNec = New System.Data.DataColumn("ChkLst_DocUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_DocUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_DocUnNec)
            dcChkLst_ConvYes = New System.Data.DataColumn("ChkLst_ConvYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ConvYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_ConvYes)
            dcChkLst_ConvNo = New System.Data.DataColumn("ChkLst_ConvNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ConvNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_ConvNo)
            dcChkLst_ConvUnNec = New System.Data.DataColumn("ChkLst_ConvUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ConvUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_ConvUnNec)
            dcChkLst_AnagYes = New System.Data.DataColumn("ChkLst_AnagYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AnagYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_AnagYes)
            dcChkLst_AnagNo = New System.Data.DataColumn("ChkLst_AnagNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AnagNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_AnagNo)
            dcChkLst_AnagUnNec = New System.Data.DataColumn("ChkLst_AnagUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AnagUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_AnagUnNec)
            dcChkLst_RappYes = New System.Data.DataColumn("ChkLst_RappYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RappYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_RappYes)
            dcChkLst_RappNo = New System.Data.DataColumn("ChkLst_RappNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RappNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_RappNo)
            dcChkLst_RappUnNec = New System.Data.DataColumn("ChkLst_RappUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RappUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_RappUnNec)
            ' ChkLst_TraDaF24 differs from ChkLst_TraInF24, added further down, by "Da" versus
            ' "In". They are two separate triples, so a search on "F24" returns both.
            dcChkLst_TraDaF24Yes = New System.Data.DataColumn("ChkLst_TraDaF24Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraDaF24Yes.MaxLength = 1
            Me.Columns.Add(dcChkLst_TraDaF24Yes)
            dcChkLst_TraDaF24No = New System.Data.DataColumn("ChkLst_TraDaF24No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraDaF24No.MaxLength = 1
            Me.Columns.Add(dcChkLst_TraDaF24No)
            dcChkLst_TraDaF24UnNec = New System.Data.DataColumn("ChkLst_TraDaF24UnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraDaF24UnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_TraDaF24UnNec)
            dcChkLst_TraContYes = New System.Data.DataColumn("ChkLst_TraContYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraContYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_TraContYes)
            dcChkLst_TraContNo = New System.Data.DataColumn("ChkLst_TraContNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraContNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_TraContNo)
            dcChkLst_TraContUnNec = New System.Data.DataColumn("ChkLst_TraContUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraContUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_TraContUnNec)
            dcChkLst_TraAntiYes = New System.Data.DataColumn("ChkLst_TraAntiYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraAntiYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_TraAntiYes)
            dcChkLst_TraAntiNo = New System.Data.DataColumn("ChkLst_TraAntiNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraAntiNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_TraAntiNo)
            dcChkLst_TraAntiUnNec = New System.Data.DataColumn("ChkLst_TraAntiUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraAntiUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_TraAntiUnNec)
            ' ChkLst_CompVO uses "Comp" inside a checklist prefix, unrelated to the Comp and
            ' Comp_V column groups. A name filter on "Comp" catches this triple as well.
            dcChkLst_CompVOYes = New System.Data.DataColumn("ChkLst_CompVOYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CompVOYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_CompVOYes)
            dcChkLst_CompVONo = New System.Data.DataColumn("ChkLst_CompVONo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CompVONo.MaxLength = 1
            Me.Columns.Add(dcChkLst_CompVONo)
            dcChkLst_CompVOUnNec = New System.Data.DataColumn("ChkLst_CompVOUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CompVOUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_CompVOUnNec)
            dcChkLst_ISAYes = New System.Data.DataColumn("ChkLst_ISAYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ISAYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_ISAYes)
            dcChkLst_ISANo = New System.Data.DataColumn("ChkLst_ISANo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ISANo.MaxLength = 1
            Me.Columns.Add(dcChkLst_ISANo)
            dcChkLst_ISAUnNec = New System.Data.DataColumn("ChkLst_ISAUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ISAUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_ISAUnNec)
            dcChkLst_FattYes = New System.Data.DataColumn("ChkLst_FattYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FattYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_FattYes)
            dcChkLst_FattNo = New System.Data.DataColumn("ChkLst_FattNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FattNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_FattNo)
            dcChkLst_FattUnNec = New System.Data.DataColumn("ChkLst_FattUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FattUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_FattUnNec)
            dcChkLst_AnomYes = New System.Data.DataColumn("ChkLst_AnomYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AnomYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_AnomYes)
            dcChkLst_AnomNo = New System.Data.DataColumn("ChkLst_AnomNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AnomNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_AnomNo)
            dcChkLst_AnomUnNec = New System.Data.DataColumn("ChkLst_AnomUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AnomUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_AnomUnNec)
            dcChkLst_ContSepYes = New System.Data.DataColumn("ChkLst_ContSepYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ContSepYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_ContSepYes)
            dcChkLst_ContSepNo = New System.Data.DataColumn("ChkLst_ContSepNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ContSepNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_ContSepNo)
            dcChkLst_ContSepUnNec = New System.Data.DataColumn("ChkLst_ContSepUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ContSepUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_ContSepUnNec)
            dcChkLst_ViaggiYes = New System.Data.DataColumn("ChkLst_ViaggiYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ViaggiYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_ViaggiYes)
            dcChkLst_ViaggiNo = New System.Data.DataColumn("ChkLst_ViaggiNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ViaggiNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_ViaggiNo)
            dcChkLst_ViaggiUnNec = New System.Data.DataColumn("ChkLst_ViaggiUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ViaggiUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_ViaggiUnNec)
            dcChkLst_BeniUsYes = New System.Data.DataColumn("ChkLst_BeniUsYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_BeniUsYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_BeniUsYes)
            dcChkLst_BeniUsNo = New System.Data.DataColumn("ChkLst_BeniUsNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_BeniUsNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_BeniUsNo)
            dcChkLst_BeniUsUnNec = New System.Data.DataColumn("ChkLst_BeniUsUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_BeniUsUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_BeniUsUnNec)
            dcChkLst_OpEseYes = New System.Data.DataColumn("ChkLst_OpEseYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_OpEseYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_OpEseYes)
            dcChkLst_OpEseNo = New System.Data.DataColumn("ChkLst_OpEseNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_OpEseNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_OpEseNo)
            dcChkLst_OpEseUnNec = New System.Data.DataColumn("ChkLst_OpEseUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_OpEseUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_OpEseUnNec)
            dcChkLst_AttAgrYes = New System.Data.DataColumn("ChkLst_AttAgrYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AttAgrYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_AttAgrYes)
            dcChkLst_AttAgrNo = New System.Data.DataColumn("ChkLst_AttAgrNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AttAgrNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_AttAgrNo)
            dcChkLst_AttAgrUnNec = New System.Data.DataColumn("ChkLst_AttAgrUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AttAgrUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_AttAgrUnNec)
            dcChkLst_AssAgrYes = New System.Data.DataColumn("ChkLst_AssAgrYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AssAgrYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_AssAgrYes)
            dcChkLst_AssAgrNo = New System.Data.DataColumn("ChkLst_AssAgrNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AssAgrNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_AssAgrNo)
            dcChkLst_AssAgrUnNec = New System.Data.DataColumn("ChkLst_AssAgrUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AssAgrUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_AssAgrUnNec)
            dcChkLst_RegAgeYes = New System.Data.DataColumn("ChkLst_RegAgeYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RegAgeYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_RegAgeYes)
            dcChkLst_RegAgeNo = New System.Data.DataColumn("ChkLst_RegAgeNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RegAgeNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_RegAgeNo)
            dcChkLst_RegAgeUnNec = New System.Data.DataColumn("ChkLst_RegAgeUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RegAgeUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_RegAgeUnNec)
            dcChkLst_AgrConYes = New System.Data.DataColumn("ChkLst_AgrConYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AgrConYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_AgrConYes)
            dcChkLst_AgrConNo = New System.Data.DataColumn("ChkLst_AgrConNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AgrConNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_AgrConNo)
            dcChkLst_AgrConUnNec = New System.Data.DataColumn("ChkLst_AgrConUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AgrConUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_AgrConUnNec)
            dcChkLst_SpecAgrYes = New System.Data.DataColumn("ChkLst_SpecAgrYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_SpecAgrYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_SpecAgrYes)
            dcChkLst_SpecAgrNo = New System.Data.DataColumn("ChkLst_SpecAgrNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_SpecAgrNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_SpecAgrNo)
            dcChkLst_SpecAgrUnNec = New System.Data.DataColumn("ChkLst_SpecAgrUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_SpecAgrUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_SpecAgrUnNec)
            dcChkLst_OccasYes = New System.Data.DataColumn("ChkLst_OccasYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_OccasYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_OccasYes)
            dcChkLst_OccasNo = New System.Data.DataColumn("ChkLst_OccasNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_OccasNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_OccasNo)
            dcChkLst_OccasUnNec = New System.Data.DataColumn("ChkLst_OccasUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_OccasUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_OccasUnNec)
            ' ChkLst_VF54 keeps the same three-part pattern as the other triples. Digits inside
            ' the prefix, as here and in VA11 and Ric26PR, mean the prefix cannot be treated as
            ' letters only.
            dcChkLst_VF54Yes = New System.Data.DataColumn("ChkLst_VF54Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_VF54Yes.MaxLength = 1
            Me.Columns.Add(dcChkLst_VF54Yes)
            dcChkLst_VF54No = New System.Data.DataColumn("ChkLst_VF54No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_VF54No.MaxLength = 1
            Me.Columns.Add(dcChkLst_VF54No)
            dcChkLst_VF54UnNec = New System.Data.DataColumn("ChkLst_VF54UnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_VF54UnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_VF54UnNec)
            dcChkLst_TrasfYes = New System.Data.DataColumn("ChkLst_TrasfYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TrasfYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_TrasfYes)
            dcChkLst_TrasfNo = New System.Data.DataColumn("ChkLst_TrasfNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TrasfNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_TrasfNo)
            dcChkLst_TrasfUnNec = New System.Data.DataColumn("ChkLst_TrasfUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TrasfUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_TrasfUnNec)
            dcChkLst_RicTrasfYes = New System.Data.DataColumn("ChkLst_RicTrasfYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RicTrasfYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_RicTrasfYes)
            dcChkLst_RicTrasfNo = New System.Data.DataColumn("ChkLst_RicTrasfNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RicTrasfNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_RicTrasfNo)
            dcChkLst_RicTrasfUnNec = New System.Data.DataColumn("ChkLst_RicTrasfUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_RicTrasfUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_RicTrasfUnNec)
            ' ChkLst_CompYes, ChkLst_CompNo and ChkLst_CompUnNec form a checklist triple. They
            ' share the text "Comp" with RichComp, CompComp, StpComp and C_OldComp but belong to
            ' none of those groups.
            dcChkLst_CompYes = New System.Data.DataColumn("ChkLst_CompYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CompYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_CompYes)
            dcChkLst_CompNo = New System.Data.DataColumn("ChkLst_CompNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CompNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_CompNo)
            dcChkLst_CompUnNec = New System.Data.DataColumn("ChkLst_CompUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_CompUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_CompUnNec)
            dcChkLst_TraInF24Yes = New System.Data.DataColumn("ChkLst_TraInF24Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraInF24Yes.MaxLength = 1
            Me.Columns.Add(dcChkLst_TraInF24Yes)
            dcChkLst_TraInF24No = New System.Data.DataColumn("ChkLst_TraInF24No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraInF24No.MaxLength = 1
            Me.Columns.Add(dcChkLst_TraInF24No)
            dcChkLst_TraInF24UnNec = New System.Data.DataColumn("ChkLst_TraInF24UnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_TraInF24UnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_TraInF24UnNec)
            dcChkLst_LettSalYes = New System.Data.DataColumn("ChkLst_LettSalYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LettSalYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_LettSalYes)
            dcChkLst_LettSalNo = New System.Data.DataColumn("ChkLst_LettSalNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LettSalNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_LettSalNo)
            dcChkLst_LettSalUnNec = New System.Data.DataColumn("ChkLst_LettSalUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_LettSalUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_LettSalUnNec)
            dcChkLst_ImpTelYes = New System.Data.DataColumn("ChkLst_ImpTelYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpTelYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_ImpTelYes)
            dcChkLst_ImpTelNo = New System.Data.DataColumn("ChkLst_ImpTelNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpTelNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_ImpTelNo)
            dcChkLst_ImpTelUnNec = New System.Data.DataColumn("ChkLst_ImpTelUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpTelUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_ImpTelUnNec)
            dcChkLst_AbLasYes = New System.Data.DataColumn("ChkLst_AbLasYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AbLasYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_AbLasYes)
            dcChkLst_AbLasNo = New System.Data.DataColumn("ChkLst_AbLasNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AbLasNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_AbLasNo)
            dcChkLst_AbLasUnNec = New System.Data.DataColumn("ChkLst_AbLasUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_AbLasUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_AbLasUnNec)
            ' The VI triple breaks the naming pattern: its third column is ChkLst_VINec, not
            ' ChkLst_VIUnNec. A name built as the prefix plus "UnNec" finds nothing for VI and
            ' gets Nothing back from the column lookup.
            dcChkLst_VIYes = New System.Data.DataColumn("ChkLst_VIYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_VIYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_VIYes)
            dcChkLst_VINo = New System.Data.DataColumn("ChkLst_VINo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_VINo.MaxLength = 1
            Me.Columns.Add(dcChkLst_VINo)
            dcChkLst_VINec = New System.Data.DataColumn("ChkLst_VINec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_VINec.MaxLength = 1
            Me.Columns.Add(dcChkLst_VINec)
            ' DatVarFornTmp and OraVarFornTmp are added right before the ChkLst_FornTemp triple,
            ' and use "Tmp" while the triple uses "Temp". The separate DatVarForn and OraVarForn
            ' pair is added much later, after the Stp group, far from the ChkLst_Forn triple.
            dcDatVarFornTmp = New System.Data.DataColumn("DatVarFornTmp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarFornTmp.MaxLength = 8
            Me.Columns.Add(dcDatVarFornTmp)
            dcOraVarFornTmp = New System.Data.DataColumn("OraVarFornTmp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarFornTmp.MaxLength = 6
            Me.Columns.Add(dcOraVarFornTmp)
            dcChkLst_FornTempYes = New System.Data.DataColumn("ChkLst_FornTempYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FornTempYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_FornTempYes)
            dcChkLst_FornTempNo = New System.Data.DataColumn("ChkLst_FornTempNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FornTempNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_FornTempNo)
            dcChkLst_FornTempUnNec = New System.Data.DataColumn("ChkLst_FornTempUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FornTempUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_FornTempUnNec)
            dcChkLst_FornYes = New System.Data.DataColumn("ChkLst_FornYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FornYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_FornYes)
            dcChkLst_FornNo = New System.Data.DataColumn("ChkLst_FornNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FornNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_FornNo)
            dcChkLst_FornUnNec = New System.Data.DataColumn("ChkLst_FornUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_FornUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_FornUnNec)
            ' Each Altro group has four columns: Cod with 3 characters, Dex with 100, Yes and No,
            ' with no UnNec. There are ten groups numbered 01 to 10 with two-digit padding, so a
            ' name is built as "ChkLst_Altro" & i.ToString("00") & "Cod". Dex allows 100
            ' characters, the widest text limit in the table, and a 101-character description is
            ' refused.
            dcChkLst_Altro01Cod = New System.Data.DataColumn("ChkLst_Altro01Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro01Cod.MaxLength = 3
            Me.Columns.Add(dcChkLst_Altro01Cod)
            dcChkLst_Altro01Dex = New System.Data.DataColumn("ChkLst_Altro01Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro01Dex.MaxLength = 100
            Me.Columns.Add(dcChkLst_Altro01Dex)
            dcChkLst_Altro01Yes = New System.Data.DataColumn("ChkLst_Altro01Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro01Yes.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro01Yes)
            dcChkLst_Altro01No = New System.Data.DataColumn("ChkLst_Altro01No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro01No.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro01No)
            dcChkLst_Altro02Cod = New System.Data.DataColumn("ChkLst_Altro02Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro02Cod.MaxLength = 3
            Me.Columns.Add(dcChkLst_Altro02Cod)
            dcChkLst_Altro02Dex = New System.Data.DataColumn("ChkLst_Altro02Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro02Dex.MaxLength = 100
            Me.Columns.Add(dcChkLst_Altro02Dex)
            dcChkLst_Altro02Yes = New System.Data.DataColumn("ChkLst_Altro02Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro02Yes.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro02Yes)
            dcChkLst_Altro02No = New System.Data.DataColumn("ChkLst_Altro02No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro02No.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro02No)
            dcChkLst_Altro03Cod = New System.Data.DataColumn("ChkLst_Altro03Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro03Cod.MaxLength = 3
            Me.Columns.Add(dcChkLst_Altro03Cod)
            dcChkLst_Altro03Dex = New System.Data.DataColumn("ChkLst_Altro03Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro03Dex.MaxLength = 100
            Me.Columns.Add(dcChkLst_Altro03Dex)
            dcChkLst_Altro03Yes = New System.Data.DataColumn("ChkLst_Altro03Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro03Yes.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro03Yes)
            dcChkLst_Altro03No = New System.Data.DataColumn("ChkLst_Altro03No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro03No.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro03No)
            dcChkLst_Altro04Cod = New System.Data.DataColumn("ChkLst_Altro04Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro04Cod.MaxLength = 3
            Me.Columns.Add(dcChkLst_Altro04Cod)
            dcChkLst_Altro04Dex = New System.Data.DataColumn("ChkLst_Altro04Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro04Dex.MaxLength = 100
            Me.Columns.Add(dcChkLst_Altro04Dex)
            dcChkLst_Altro04Yes = New System.Data.DataColumn("ChkLst_Altro04Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro04Yes.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro04Yes)
            dcChkLst_Altro04No = New System.Data.DataColumn("ChkLst_Altro04No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro04No.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro04No)
            ' Altro05 sits in the middle of the ten Altro groups. Each group adds four columns, so
            ' every group starts exactly four positions after the previous one, and Altro05Cod
            ' lies sixteen positions after Altro01Cod.
            dcChkLst_Altro05Cod = New System.Data.DataColumn("ChkLst_Altro05Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro05Cod.MaxLength = 3
            Me.Columns.Add(dcChkLst_Altro05Cod)
            dcChkLst_Altro05Dex = New System.Data.DataColumn("ChkLst_Altro05Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro05Dex.MaxLength = 100
            Me.Columns.Add(dcChkLst_Altro05Dex)
            dcChkLst_Altro05Yes = New System.Data.DataColumn("ChkLst_Altro05Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro05Yes.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro05Yes)
            dcChkLst_Altro05No = New System.Data.DataColumn("ChkLst_Altro05No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro05No.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro05No)
            dcChkLst_Altro06Cod = New System.Data.DataColumn("ChkLst_Altro06Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro06Cod.MaxLength = 3
            Me.Columns.Add(dcChkLst_Altro06Cod)
            dcChkLst_Altro06Dex = New System.Data.DataColumn("ChkLst_Altro06Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro06Dex.MaxLength = 100
            Me.Columns.Add(dcChkLst_Altro06Dex)
            dcChkLst_Altro06Yes = New System.Data.DataColumn("ChkLst_Altro06Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro06Yes.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro06Yes)
            dcChkLst_Altro06No = New System.Data.DataColumn("ChkLst_Altro06No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro06No.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro06No)
            dcChkLst_Altro07Cod = New System.Data.DataColumn("ChkLst_Altro07Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro07Cod.MaxLength = 3
            Me.Columns.Add(dcChkLst_Altro07Cod)
            dcChkLst_Altro07Dex = New System.Data.DataColumn("ChkLst_Altro07Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro07Dex.MaxLength = 100
            Me.Columns.Add(dcChkLst_Altro07Dex)
            dcChkLst_Altro07Yes = New System.Data.DataColumn("ChkLst_Altro07Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro07Yes.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro07Yes)
            dcChkLst_Altro07No = New System.Data.DataColumn("ChkLst_Altro07No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro07No.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro07No)
            dcChkLst_Altro08Cod = New System.Data.DataColumn("ChkLst_Altro08Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro08Cod.MaxLength = 3
            Me.Columns.Add(dcChkLst_Altro08Cod)
            dcChkLst_Altro08Dex = New System.Data.DataColumn("ChkLst_Altro08Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro08Dex.MaxLength = 100
            Me.Columns.Add(dcChkLst_Altro08Dex)
            dcChkLst_Altro08Yes = New System.Data.DataColumn("ChkLst_Altro08Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro08Yes.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro08Yes)
            dcChkLst_Altro08No = New System.Data.DataColumn("ChkLst_Altro08No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro08No.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro08No)
            dcChkLst_Altro09Cod = New System.Data.DataColumn("ChkLst_Altro09Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro09Cod.MaxLength = 3
            Me.Columns.Add(dcChkLst_Altro09Cod)
            dcChkLst_Altro09Dex = New System.Data.DataColumn("ChkLst_Altro09Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro09Dex.MaxLength = 100
            Me.Columns.Add(dcChkLst_Altro09Dex)
            dcChkLst_Altro09Yes = New System.Data.DataColumn("ChkLst_Altro09Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro09Yes.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro09Yes)
            dcChkLst_Altro09No = New System.Data.DataColumn("ChkLst_Altro09No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro09No.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro09No)
            dcChkLst_Altro10Cod = New System.Data.DataColumn("ChkLst_Altro10Cod", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro10Cod.MaxLength = 3
            Me.Columns.Add(dcChkLst_Altro10Cod)
            dcChkLst_Altro10Dex = New System.Data.DataColumn("ChkLst_Altro10Dex", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro10Dex.MaxLength = 100
            Me.Columns.Add(dcChkLst_Altro10Dex)
            dcChkLst_Altro10Yes = New System.Data.DataColumn("ChkLst_Altro10Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro10Yes.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro10Yes)
            dcChkLst_Altro10No = New System.Data.DataColumn("ChkLst_Altro10No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Altro10No.MaxLength = 1
            Me.Columns.Add(dcChkLst_Altro10No)
            ' Two date and time pairs refer to F24 under different prefixes: DatVarF24 and
            ' OraVarF24 here, and Var_DataF24 and Var_OraF24 after IvaMini and Annotazioni. Both
            ' pairs have the same 8 and 6 widths, but writing one does not affect the other.
            dcDatVarF24 = New System.Data.DataColumn("DatVarF24", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarF24.MaxLength = 8
            Me.Columns.Add(dcDatVarF24)
            dcOraVarF24 = New System.Data.DataColumn("OraVarF24", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarF24.MaxLength = 6
            Me.Columns.Add(dcOraVarF24)
            dcIvaMini = New System.Data.DataColumn("IvaMini", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIvaMini.MaxLength = 1
            Me.Columns.Add(dcIvaMini)
            ' Annotazioni holds at most 20 characters. A 20-character note is stored, while a
            ' 21-character one is refused instead of being cut, so callers have to shorten longer
            ' notes themselves.
            dcAnnotazioni = New System.Data.DataColumn("Annotazioni", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnotazioni.MaxLength = 20
            Me.Columns.Add(dcAnnotazioni)
            dcVar_DataF24 = New System.Data.DataColumn("Var_DataF24", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_DataF24.MaxLength = 8
            Me.Columns.Add(dcVar_DataF24)
            dcVar_OraF24 = New System.Data.DataColumn("Var_OraF24", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_OraF24.MaxLength = 6
            Me.Columns.Add(dcVar_OraF24)
            ' The ChkLstA columns come in Yes and No pairs only, with no UnNec column. Code
            ' written for the three-part ChkLst triples finds no third column for these prefixes.
            dcChkLstA_CodAttYes = New System.Data.DataColumn("ChkLstA_CodAttYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstA_CodAttYes.MaxLength = 1
            Me.Columns.Add(dcChkLstA_CodAttYes)
            dcChkLstA_CodAttNo = New System.Data.DataColumn("ChkLstA_CodAttNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstA_CodAttNo.MaxLength = 1
            Me.Columns.Add(dcChkLstA_CodAttNo)
            dcChkLstA_AliMediaYes = New System.Data.DataColumn("ChkLstA_AliMediaYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstA_AliMediaYes.MaxLength = 1
            Me.Columns.Add(dcChkLstA_AliMediaYes)
            dcChkLstA_AliMediaNo = New System.Data.DataColumn("ChkLstA_AliMediaNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstA_AliMediaNo.MaxLength = 1
            Me.Columns.Add(dcChkLstA_AliMediaNo)
            dcChkLstA_OpNoImpYes = New System.Data.DataColumn("ChkLstA_OpNoImpYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstA_OpNoImpYes.MaxLength = 1
            Me.Columns.Add(dcChkLstA_OpNoImpYes)
            dcChkLstA_OpNoImpNo = New System.Data.DataColumn("ChkLstA_OpNoImpNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstA_OpNoImpNo.MaxLength = 1
            Me.Columns.Add(dcChkLstA_OpNoImpNo)
            dcChkLstA_OpAcqYes = New System.Data.DataColumn("ChkLstA_OpAcqYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstA_OpAcqYes.MaxLength = 1
            Me.Columns.Add(dcChkLstA_OpAcqYes)
            dcChkLstA_OpAcqNo = New System.Data.DataColumn("ChkLstA_OpAcqNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstA_OpAcqNo.MaxLength = 1
            Me.Columns.Add(dcChkLstA_OpAcqNo)
            dcChkLstA_OpNoSoggYes = New System.Data.DataColumn("ChkLstA_OpNoSoggYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstA_OpNoSoggYes.MaxLength = 1
            Me.Columns.Add(dcChkLstA_OpNoSoggYes)
            dcChkLstA_OpNoSoggNo = New System.Data.DataColumn("ChkLstA_OpNoSoggNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstA_OpNoSoggNo.MaxLength = 1
            Me.Columns.Add(dcChkLstA_OpNoSoggNo)
            dcChkLstA_ProdAgricYes = New System.Data.DataColumn("ChkLstA_ProdAgricYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstA_ProdAgricYes.MaxLength = 1
            Me.Columns.Add(dcChkLstA_ProdAgricYes)
            dcChkLstA_ProdAgricNo = New System.Data.DataColumn("ChkLstA_ProdAgricNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstA_ProdAgricNo.MaxLength = 1
            Me.Columns.Add(dcChkLstA_ProdAgricNo)
            dcChkLstA_CredIvaYes = New System.Data.DataColumn("ChkLstA_CredIvaYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstA_CredIvaYes.MaxLength = 1
            Me.Columns.Add(dcChkLstA_CredIvaYes)
            dcChkLstA_CredIvaNo = New System.Data.DataColumn("ChkLstA_CredIvaNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstA_CredIvaNo.MaxLength = 1
            Me.Columns.Add(dcChkLstA_CredIvaNo)
            ' The Yes column here ends in "Ye", while bridator partner ends in "No". At 20 characters,
            ' this name matches the longest used by any column in this table. Lookups must use the
            ' spelling as written.
            dcChkLst_SoleFattureYe = New System.Data.DataColumn("ChkLst_SoleFattureYe", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_SoleFattureYe.MaxLength = 1
            Me.Columns.Add(dcChkLst_SoleFattureYe)
            dcChkLst_SoleFattureNo = New System.Data.DataColumn("ChkLst_SoleFattureNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_SoleFattureNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_SoleFattureNo)
            dcChkLstB_EsportYes = New System.Data.DataColumn("ChkLstB_EsportYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_EsportYes.MaxLength = 1
            Me.Columns.Add(dcChkLstB_EsportYes)
            dcChkLstB_EsportNo = New System.Data.DataColumn("ChkLstB_EsportNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_EsportNo.MaxLength = 1
            Me.Columns.Add(dcChkLstB_EsportNo)
            dcChkLstB_SocOpYes = New System.Data.DataColumn("ChkLstB_SocOpYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_SocOpYes.MaxLength = 1
            Me.Columns.Add(dcChkLstB_SocOpYes)
            dcChkLstB_SocOpNo = New System.Data.DataColumn("ChkLstB_SocOpNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_SocOpNo.MaxLength = 1
            Me.Columns.Add(dcChkLstB_SocOpNo)
            ' ChkLstB_IvaDov is a Long among one-character flags, holding whole numbers between
            ' -9223372036854775808 and 9223372036854775807. A fractional value is converted rather
            ' than rejected, and that conversion rounds to the nearest even whole number, so 12.5
            ' is stored as 12 and 13.5 as 14.
            dcChkLstB_IvaDov = New System.Data.DataColumn("ChkLstB_IvaDov", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcChkLstB_IvaDov)
            dcChkLstB_ContabYes = New System.Data.DataColumn("ChkLstB_ContabYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_ContabYes.MaxLength = 1
            Me.Columns.Add(dcChkLstB_ContabYes)
            dcChkLstB_ContabNo = New System.Data.DataColumn("ChkLstB_ContabNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_ContabNo.MaxLength = 1
            Me.Columns.Add(dcChkLstB_ContabNo)
            dcChkLstB_RegistriYes = New System.Data.DataColumn("ChkLstB_RegistriYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_RegistriYes.MaxLength = 1
            Me.Columns.Add(dcChkLstB_RegistriYes)
            dcChkLstB_RegistriNo = New System.Data.DataColumn("ChkLstB_RegistriNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_RegistriNo.MaxLength = 1
            Me.Columns.Add(dcChkLstB_RegistriNo)
            dcChkLstB_DefinitYes = New System.Data.DataColumn("ChkLstB_DefinitYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_DefinitYes.MaxLength = 1
            Me.Columns.Add(dcChkLstB_DefinitYes)
            dcChkLstB_DefinitNo = New System.Data.DataColumn("ChkLstB_DefinitNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_DefinitNo.MaxLength = 1
            Me.Columns.Add(dcChkLstB_DefinitNo)
            dcChkLstB_LiquidYes = New System.Data.DataColumn("ChkLstB_LiquidYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_LiquidYes.MaxLength = 1
            Me.Columns.Add(dcChkLstB_LiquidYes)
            dcChkLstB_LiquidNo = New System.Data.DataColumn("ChkLstB_LiquidNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_LiquidNo.MaxLength = 1
            Me.Columns.Add(dcChkLstB_LiquidNo)
            dcChkLstB_LiqDebYes = New System.Data.DataColumn("ChkLstB_LiqDebYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_LiqDebYes.MaxLength = 1
            Me.Columns.Add(dcChkLstB_LiqDebYes)
            dcChkLstB_LiqDebNo = New System.Data.DataColumn("ChkLstB_LiqDebNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_LiqDebNo.MaxLength = 1
            Me.Columns.Add(dcChkLstB_LiqDebNo)
            dcChkLstB_OrizzYes = New System.Data.DataColumn("ChkLstB_OrizzYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_OrizzYes.MaxLength = 1
            Me.Columns.Add(dcChkLstB_OrizzYes)
            dcChkLstB_OrizzNo = New System.Data.DataColumn("ChkLstB_OrizzNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_OrizzNo.MaxLength = 1
            Me.Columns.Add(dcChkLstB_OrizzNo)
            dcChkLstB_ImponVEYes = New System.Data.DataColumn("ChkLstB_ImponVEYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_ImponVEYes.MaxLength = 1
            Me.Columns.Add(dcChkLstB_ImponVEYes)
            dcChkLstB_ImponVENo = New System.Data.DataColumn("ChkLstB_ImponVENo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_ImponVENo.MaxLength = 1
            Me.Columns.Add(dcChkLstB_ImponVENo)
            ' ChkLstB_ImpCorrettiY and ChkLstB_ImpCorrettiN end in a single letter rather than
            ' "Yes" and "No". A lookup built from the common suffixes misses both columns.
            dcChkLstB_ImpCorrettiY = New System.Data.DataColumn("ChkLstB_ImpCorrettiY", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_ImpCorrettiY.MaxLength = 1
            Me.Columns.Add(dcChkLstB_ImpCorrettiY)
            dcChkLstB_ImpCorrettiN = New System.Data.DataColumn("ChkLstB_ImpCorrettiN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_ImpCorrettiN.MaxLength = 1
            Me.Columns.Add(dcChkLstB_ImpCorrettiN)
            dcChkLstB_ImponVFYes = New System.Data.DataColumn("ChkLstB_ImponVFYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_ImponVFYes.MaxLength = 1
            Me.Columns.Add(dcChkLstB_ImponVFYes)
            dcChkLstB_ImponVFNo = New System.Data.DataColumn("ChkLstB_ImponVFNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_ImponVFNo.MaxLength = 1
            Me.Columns.Add(dcChkLstB_ImponVFNo)
            ' ChkLstB_IvaCorrispYe is spelled with "Ye", while its partner ChkLstB_IvaCorrispNo
            ' uses "No". Any lookup must use the names exactly as written here.
            dcChkLstB_IvaCorrispYe = New System.Data.DataColumn("ChkLstB_IvaCorrispYe", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_IvaCorrispYe.MaxLength = 1
            Me.Columns.Add(dcChkLstB_IvaCorrispYe)
            dcChkLstB_IvaCorrispNo = New System.Data.DataColumn("ChkLstB_IvaCorrispNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_IvaCorrispNo.MaxLength = 1
            Me.Columns.Add(dcChkLstB_IvaCorrispNo)
            dcChkLstB_RegimiYes = New System.Data.DataColumn("ChkLstB_RegimiYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_RegimiYes.MaxLength = 1
            Me.Columns.Add(dcChkLstB_RegimiYes)
            dcChkLstB_RegimiNo = New System.Data.DataColumn("ChkLstB_RegimiNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_RegimiNo.MaxLength = 1
            Me.Columns.Add(dcChkLstB_RegimiNo)
            dcChkLstB_ImponVHYes = New System.Data.DataColumn("ChkLstB_ImponVHYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_ImponVHYes.MaxLength = 1
            Me.Columns.Add(dcChkLstB_ImponVHYes)
            dcChkLstB_ImponVHNo = New System.Data.DataColumn("ChkLstB_ImponVHNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_ImponVHNo.MaxLength = 1
            Me.Columns.Add(dcChkLstB_ImponVHNo)
            dcChkLstB_ImponVLYes = New System.Data.DataColumn("ChkLstB_ImponVLYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_ImponVLYes.MaxLength = 1
            Me.Columns.Add(dcChkLstB_ImponVLYes)
            dcChkLstB_ImponVLNo = New System.Data.DataColumn("ChkLstB_ImponVLNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_ImponVLNo.MaxLength = 1
            Me.Columns.Add(dcChkLstB_ImponVLNo)
            dcChkLstB_VistoConfYes = New System.Data.DataColumn("ChkLstB_VistoConfYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_VistoConfYes.MaxLength = 1
            Me.Columns.Add(dcChkLstB_VistoConfYes)
            dcChkLstB_VistoConfNo = New System.Data.DataColumn("ChkLstB_VistoConfNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLstB_VistoConfNo.MaxLength = 1
            Me.Columns.Add(dcChkLstB_VistoConfNo)
            ' DatChkList is a lone 8-character date column with no matching time column. Only the
            ' date part of that moment is kept.
            dcDatChkList = New System.Data.DataColumn("DatChkList", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatChkList.MaxLength = 8
            Me.Columns.Add(dcDatChkList)
            ' SitPart allows 2 characters, the only two-character column in the table. A
            ' three-character code is refused.
            dcSitPart = New System.Data.DataColumn("SitPart", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSitPart.MaxLength = 2
            Me.Columns.Add(dcSitPart)
            ' TrasfDaF24Avvenuto and NoTrasfDaF24 are two independent one-character flags. The
            ' table does not stop both from being set at once.
            dcTrasfDaF24Avvenuto = New System.Data.DataColumn("TrasfDaF24Avvenuto", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTrasfDaF24Avvenuto.MaxLength = 1
            Me.Columns.Add(dcTrasfDaF24Avvenuto)
            dcNoTrasfDaF24 = New System.Data.DataColumn("NoTrasfDaF24", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNoTrasfDaF24.MaxLength = 1
            Me.Columns.Add(dcNoTrasfDaF24)
            ' StpA opens the Stp group of 21 columns: A, B, A_S3A, C, D, E, F, F_S1, F_S2, F_S6,
            ' H, J, K, L, O, S, V, W, Comp, T, P. It has no VM, VN, VG or CS column, and StpQ is
            ' added much later. Mapping a Rich or Comp suffix to an Stp name therefore needs a
            ' check that the column exists.
            dcStpA = New System.Data.DataColumn("StpA", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpA.MaxLength = 1
            Me.Columns.Add(dcStpA)
            dcStpB = New System.Data.DataColumn("StpB", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpB.MaxLength = 1
            Me.Columns.Add(dcStpB)
            dcStpA_S3A = New System.Data.DataColumn("StpA_S3A", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpA_S3A.MaxLength = 1
            Me.Columns.Add(dcStpA_S3A)
            dcStpC = New System.Data.DataColumn("StpC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpC.MaxLength = 1
            Me.Columns.Add(dcStpC)
            dcStpD = New System.Data.DataColumn("StpD", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpD.MaxLength = 1
            Me.Columns.Add(dcStpD)
            dcStpE = New System.Data.DataColumn("StpE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpE.MaxLength = 1
            Me.Columns.Add(dcStpE)
            dcStpF = New System.Data.DataColumn("StpF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpF.MaxLength = 1
            Me.Columns.Add(dcStpF)
            dcStpF_S1 = New System.Data.DataColumn("StpF_S1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpF_S1.MaxLength = 1
            Me.Columns.Add(dcStpF_S1)
            dcStpF_S2 = New System.Data.DataColumn("StpF_S2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpF_S2.MaxLength = 1
            Me.Columns.Add(dcStpF_S2)
            dcStpF_S6 = New System.Data.DataColumn("StpF_S6", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpF_S6.MaxLength = 1
            Me.Columns.Add(dcStpF_S6)
            dcStpH = New System.Data.DataColumn("StpH", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpH.MaxLength = 1
            Me.Columns.Add(dcStpH)
            dcStpJ = New System.Data.DataColumn("StpJ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpJ.MaxLength = 1
            Me.Columns.Add(dcStpJ)
            dcStpK = New System.Data.DataColumn("StpK", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpK.MaxLength = 1
            Me.Columns.Add(dcStpK)
            dcStpL = New System.Data.DataColumn("StpL", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpL.MaxLength = 1
            Me.Columns.Add(dcStpL)
            dcStpO = New System.Data.DataColumn("StpO", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpO.MaxLength = 1
            Me.Columns.Add(dcStpO)
            dcStpS = New System.Data.DataColumn("StpS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpS.MaxLength = 1
            Me.Columns.Add(dcStpS)
            dcStpV = New System.Data.DataColumn("StpV", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpV.MaxLength = 1
            Me.Columns.Add(dcStpV)
            dcStpW = New System.Data.DataColumn("StpW", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpW.MaxLength = 1
            Me.Columns.Add(dcStpW)
            dcStpComp = New System.Data.DataColumn("StpComp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpComp.MaxLength = 1
            Me.Columns.Add(dcStpComp)
            dcStpT = New System.Data.DataColumn("StpT", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpT.MaxLength = 1
            Me.Columns.Add(dcStpT)
            dcStpP = New System.Data.DataColumn("StpP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpP.MaxLength = 1
            Me.Columns.Add(dcStpP)
            ' DatVarForn and OraVarForn follow the Stp group. They are a separate pair from
            ' DatVarFornTmp and OraVarFornTmp added earlier.
            dcDatVarForn = New System.Data.DataColumn("DatVarForn", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarForn.MaxLength = 8
            Me.Columns.Add(dcDatVarForn)
            dcOraVarForn = New System.Data.DataColumn("OraVarForn", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarForn.MaxLength = 6
            Me.Columns.Add(dcOraVarForn)
            ' The ChkLst_VA11 triple keeps the Yes, No and UnNec pattern. It is added here, after
            ' the Forn date pair, rather than next to the other triples.
            dcChkLst_VA11Yes = New System.Data.DataColumn("ChkLst_VA11Yes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_VA11Yes.MaxLength = 1
            Me.Columns.Add(dcChkLst_VA11Yes)
            dcChkLst_VA11No = New System.Data.DataColumn("ChkLst_VA11No", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_VA11No.MaxLength = 1
            Me.Columns.Add(dcChkLst_VA11No)
            dcChkLst_VA11UnNec = New System.Data.DataColumn("ChkLst_VA11UnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_VA11UnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_VA11UnNec)
            ' DatCtrl, OraCtrl and SiglaOpCtrl form a date, time and operator triple with widths
            ' 8, 6 and 10. Data_Sta, Ora_Sta and SiglaOp_Sta repeat the same shape with
            ' underscores in their names.
            dcDatCtrl = New System.Data.DataColumn("DatCtrl", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatCtrl.MaxLength = 8
            Me.Columns.Add(dcDatCtrl)
            dcOraCtrl = New System.Data.DataColumn("OraCtrl", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraCtrl.MaxLength = 6
            Me.Columns.Add(dcOraCtrl)
            dcSiglaOpCtrl = New System.Data.DataColumn("SiglaOpCtrl", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSiglaOpCtrl.MaxLength = 10
            Me.Columns.Add(dcSiglaOpCtrl)
            dcData_Sta = New System.Data.DataColumn("Data_Sta", GetType(String), Nothing, System.Data.MappingType.Element)
            dcData_Sta.MaxLength = 8
            Me.Columns.Add(dcData_Sta)
            dcOra_Sta = New System.Data.DataColumn("Ora_Sta", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOra_Sta.MaxLength = 6
            Me.Columns.Add(dcOra_Sta)
            dcSiglaOp_Sta = New System.Data.DataColumn("SiglaOp_Sta", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSiglaOp_Sta.MaxLength = 10
            Me.Columns.Add(dcSiglaOp_Sta)
            ' SiglaOp_Sca is a 10-character operator column with no date or time partner.
            dcSiglaOp_Sca = New System.Data.DataColumn("SiglaOp_Sca", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSiglaOp_Sca.MaxLength = 10
            Me.Columns.Add(dcSiglaOp_Sca)
            ' Messaggi26 is Short and stands apart from Messaggi near the top. The two are not
            ' linked by any expression.
            dcMessaggi26 = New System.Data.DataColumn("Messaggi26", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcMessaggi26)
            ' DatVarRicTrasfYes ends in "Yes" but is an 8-character date column, not a flag. A
            ' filter that picks flag columns by the "Yes" ending also picks this one, and
            ' OraVarRicTrasfYes with it.
            dcDatVarRicTrasfYes = New System.Data.DataColumn("DatVarRicTrasfYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarRicTrasfYes.MaxLength = 8
            Me.Columns.Add(dcDatVarRicTrasfYes)
            dcOraVarRicTrasfYes = New System.Data.DataColumn("OraVarRicTrasfYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarRicTrasfYes.MaxLength = 6
            Me.Columns.Add(dcOraVarRicTrasfYes)
            ' C_OldA opens a group of 20 columns: A, B, A_S3A, C, D, E, F, F_S1, F_S2, F_S6, H, J,
            ' K, L, O, S, V, W, Comp, T. C_OldN, C_OldM, C_OldG, C_OldQ and C_OldP are added
            ' further down after other columns, so the C_Old family is split into two runs by
            ' position.
            dcC_OldA = New System.Data.DataColumn("C_OldA", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldA.MaxLength = 1
            Me.Columns.Add(dcC_OldA)
            dcC_OldB = New System.Data.DataColumn("C_OldB", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldB.MaxLength = 1
            Me.Columns.Add(dcC_OldB)
            dcC_OldA_S3A = New System.Data.DataColumn("C_OldA_S3A", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldA_S3A.MaxLength = 1
            Me.Columns.Add(dcC_OldA_S3A)
            dcC_OldC = New System.Data.DataColumn("C_OldC", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldC.MaxLength = 1
            Me.Columns.Add(dcC_OldC)
            dcC_OldD = New System.Data.DataColumn("C_OldD", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldD.MaxLength = 1
            Me.Columns.Add(dcC_OldD)
            dcC_OldE = New System.Data.DataColumn("C_OldE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldE.MaxLength = 1
            Me.Columns.Add(dcC_OldE)
            dcC_OldF = New System.Data.DataColumn("C_OldF", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldF.MaxLength = 1
            Me.Columns.Add(dcC_OldF)
            dcC_OldF_S1 = New System.Data.DataColumn("C_OldF_S1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldF_S1.MaxLength = 1
            Me.Columns.Add(dcC_OldF_S1)
            dcC_OldF_S2 = New System.Data.DataColumn("C_OldF_S2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldF_S2.MaxLength = 1
            Me.Columns.Add(dcC_OldF_S2)
            dcC_OldF_S6 = New System.Data.DataColumn("C_OldF_S6", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldF_S6.MaxLength = 1
            Me.Columns.Add(dcC_OldF_S6)
            dcC_OldH = New System.Data.DataColumn("C_OldH", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldH.MaxLength = 1
            Me.Columns.Add(dcC_OldH)
            dcC_OldJ = New System.Data.DataColumn("C_OldJ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldJ.MaxLength = 1
            Me.Columns.Add(dcC_OldJ)
            dcC_OldK = New System.Data.DataColumn("C_OldK", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldK.MaxLength = 1
            Me.Columns.Add(dcC_OldK)
            dcC_OldL = New System.Data.DataColumn("C_OldL", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldL.MaxLength = 1
            Me.Columns.Add(dcC_OldL)
            dcC_OldO = New System.Data.DataColumn("C_OldO", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldO.MaxLength = 1
            Me.Columns.Add(dcC_OldO)
            dcC_OldS = New System.Data.DataColumn("C_OldS", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldS.MaxLength = 1
            Me.Columns.Add(dcC_OldS)
            dcC_OldV = New System.Data.DataColumn("C_OldV", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldV.MaxLength = 1
            Me.Columns.Add(dcC_OldV)
            dcC_OldW = New System.Data.DataColumn("C_OldW", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldW.MaxLength = 1
            Me.Columns.Add(dcC_OldW)
            dcC_OldComp = New System.Data.DataColumn("C_OldComp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldComp.MaxLength = 1
            Me.Columns.Add(dcC_OldComp)
            dcC_OldT = New System.Data.DataColumn("C_OldT", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldT.MaxLength = 1
            Me.Columns.Add(dcC_OldT)
            ' This Dat/Ora pair comes before bridator Ric26PR triple. For Perd, the pair comes after
            ' the triple.
            dcDatVarRic26PR = New System.Data.DataColumn("DatVarRic26PR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarRic26PR.MaxLength = 8
            Me.Columns.Add(dcDatVarRic26PR)
            dcOraVarRic26PR = New System.Data.DataColumn("OraVarRic26PR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarRic26PR.MaxLength = 6
            Me.Columns.Add(dcOraVarRic26PR)
            dcChkLst_Ric26PRYes = New System.Data.DataColumn("ChkLst_Ric26PRYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Ric26PRYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_Ric26PRYes)
            dcChkLst_Ric26PRNo = New System.Data.DataColumn("ChkLst_Ric26PRNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Ric26PRNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_Ric26PRNo)
            dcChkLst_Ric26PRUnNec = New System.Data.DataColumn("ChkLst_Ric26PRUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_Ric26PRUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_Ric26PRUnNec)
            dcChkLst_PerdYes = New System.Data.DataColumn("ChkLst_PerdYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_PerdYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_PerdYes)
            dcChkLst_PerdNo = New System.Data.DataColumn("ChkLst_PerdNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_PerdNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_PerdNo)
            dcChkLst_PerdUnNec = New System.Data.DataColumn("ChkLst_PerdUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_PerdUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_PerdUnNec)
            dcDatVarPerd = New System.Data.DataColumn("DatVarPerd", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarPerd.MaxLength = 8
            Me.Columns.Add(dcDatVarPerd)
            dcOraVarPerd = New System.Data.DataColumn("OraVarPerd", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarPerd.MaxLength = 6
            Me.Columns.Add(dcOraVarPerd)
            ' TipoCont is Short and, like TipoPred, starts a new row as DBNull until it is
            ' assigned.
            dcTipoCont = New System.Data.DataColumn("TipoCont", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoCont)
            ' CodFisInt accepts 16 characters. CognomeInt, NomeInt and TitoloInt below allow 60,
            ' 20 and 8, and each refuses longer values instead of cutting them.
            dcCodFisInt = New System.Data.DataColumn("CodFisInt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodFisInt.MaxLength = 16
            Me.Columns.Add(dcCodFisInt)
            dcCognomeInt = New System.Data.DataColumn("CognomeInt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCognomeInt.MaxLength = 60
            Me.Columns.Add(dcCognomeInt)
            dcNomeInt = New System.Data.DataColumn("NomeInt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNomeInt.MaxLength = 20
            Me.Columns.Add(dcNomeInt)
            ' FirmaInt is Short, while TitoloInt, next to it, is text. Reads from the two columns
            ' return different types.
            dcFirmaInt = New System.Data.DataColumn("FirmaInt", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFirmaInt)
            dcTitoloInt = New System.Data.DataColumn("TitoloInt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcTitoloInt.MaxLength = 8
            Me.Columns.Add(dcTitoloInt)
            ' Calcolo_Altri is a Short separate from Calcolo near the top. Neither column is
            ' derived from the other.
            dcCalcolo_Altri = New System.Data.DataColumn("Calcolo_Altri", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcolo_Altri)
            dcDicCompilata = New System.Data.DataColumn("DicCompilata", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDicCompilata.MaxLength = 1
            Me.Columns.Add(dcDicCompilata)
            ' Infedele and StatoMessaggi are Short columns with no default. A reader that expects
            ' a number has to handle DBNull on rows where they were never set.
            dcInfedele = New System.Data.DataColumn("Infedele", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcInfedele)
            dcStatoMessaggi = New System.Data.DataColumn("StatoMessaggi", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggi)
            ' Var_DataAntiE and Var_OraAntiE are another Var_ date and time pair with the widths 8
            ' and 6.
            dcVar_DataAntiE = New System.Data.DataColumn("Var_DataAntiE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_DataAntiE.MaxLength = 8
            Me.Columns.Add(dcVar_DataAntiE)
            dcVar_OraAntiE = New System.Data.DataColumn("Var_OraAntiE", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVar_OraAntiE.MaxLength = 6
            Me.Columns.Add(dcVar_OraAntiE)
            ' These C_Old columns are added in the order N, M, G, Q, P, which is neither
            ' alphabetical nor the order of the Rich group. Code relying on position has to follow
            ' this exact sequence.
            dcC_OldN = New System.Data.DataColumn("C_OldN", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldN.MaxLength = 1
            Me.Columns.Add(dcC_OldN)
            dcC_OldM = New System.Data.DataColumn("C_OldM", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldM.MaxLength = 1
            Me.Columns.Add(dcC_OldM)
            dcC_OldG = New System.Data.DataColumn("C_OldG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldG.MaxLength = 1
            Me.Columns.Add(dcC_OldG)
            dcC_OldQ = New System.Data.DataColumn("C_OldQ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldQ.MaxLength = 1
            Me.Columns.Add(dcC_OldQ)
            dcC_OldP = New System.Data.DataColumn("C_OldP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcC_OldP.MaxLength = 1
            Me.Columns.Add(dcC_OldP)
            ' DatVarVXdaF24 and OraVarVXdaF24 use a lower-case "da" in their names. Exact-case
            ' lookups must match it, although the case-insensitive fallback of the column lookup
            ' would still find a differently cased name.
            dcDatVarVXdaF24 = New System.Data.DataColumn("DatVarVXdaF24", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarVXdaF24.MaxLength = 8
            Me.Columns.Add(dcDatVarVXdaF24)
            dcOraVarVXdaF24 = New System.Data.DataColumn("OraVarVXdaF24", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarVXdaF24.MaxLength = 6
            Me.Columns.Add(dcOraVarVXdaF24)
            ' StatoMessaggiANA and StatoMessaggiIMP open a family of Short columns. Most of its
            ' members carry a Comp_V style suffix, and the single columns StatoMessaggiA and
            ' StatoMessaggiD sit at the end of this run. StatoMessaggiVQ, StatoMessaggiVP and
            ' StatoMessaggiCS are added later.
            dcStatoMessaggiANA = New System.Data.DataColumn("StatoMessaggiANA", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiANA)
            dcStatoMessaggiIMP = New System.Data.DataColumn("StatoMessaggiIMP", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiIMP)
            dcStatoMessaggiVA = New System.Data.DataColumn("StatoMessaggiVA", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiVA)
            dcStatoMessaggiVB = New System.Data.DataColumn("StatoMessaggiVB", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiVB)
            dcStatoMessaggiVC = New System.Data.DataColumn("StatoMessaggiVC", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiVC)
            dcStatoMessaggiVD = New System.Data.DataColumn("StatoMessaggiVD", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiVD)
            dcStatoMessaggiVE = New System.Data.DataColumn("StatoMessaggiVE", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiVE)
            dcStatoMessaggiVF = New System.Data.DataColumn("StatoMessaggiVF", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiVF)
            dcStatoMessaggiVG = New System.Data.DataColumn("StatoMessaggiVG", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiVG)
            dcStatoMessaggiVH = New System.Data.DataColumn("StatoMessaggiVH", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiVH)
            dcStatoMessaggiVK = New System.Data.DataColumn("StatoMessaggiVK", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiVK)
            ' This single column carries both suffixes in bridator name. There is no StatoMessaggiVL or
            ' StatoMessaggiVX column on bridator own, and likewise none for VV or VZ apart from
            ' StatoMessaggiVV_VZ.
            dcStatoMessaggiVL_VX = New System.Data.DataColumn("StatoMessaggiVL_VX", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiVL_VX)
            dcStatoMessaggiVN = New System.Data.DataColumn("StatoMessaggiVN", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiVN)
            dcStatoMessaggiVS = New System.Data.DataColumn("StatoMessaggiVS", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiVS)
            dcStatoMessaggiVT = New System.Data.DataColumn("StatoMessaggiVT", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiVT)
            dcStatoMessaggiVV_VZ = New System.Data.DataColumn("StatoMessaggiVV_VZ", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiVV_VZ)
            ' StatoMessaggiA and StatoMessaggiD end in a single letter. A lookup that assumes
            ' every suffix starts with V misses them.
            dcStatoMessaggiA = New System.Data.DataColumn("StatoMessaggiA", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiA)
            dcStatoMessaggiD = New System.Data.DataColumn("StatoMessaggiD", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiD)
            ' This Dat/Ora pair comes before bridator ImpCaFi triple.
            dcDatVarImpCaFi = New System.Data.DataColumn("DatVarImpCaFi", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarImpCaFi.MaxLength = 8
            Me.Columns.Add(dcDatVarImpCaFi)
            dcOraVarImpCaFi = New System.Data.DataColumn("OraVarImpCaFi", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarImpCaFi.MaxLength = 6
            Me.Columns.Add(dcOraVarImpCaFi)
            dcChkLst_ImpCaFiYes = New System.Data.DataColumn("ChkLst_ImpCaFiYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpCaFiYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_ImpCaFiYes)
            dcChkLst_ImpCaFiNo = New System.Data.DataColumn("ChkLst_ImpCaFiNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpCaFiNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_ImpCaFiNo)
            dcChkLst_ImpCaFiUnNec = New System.Data.DataColumn("ChkLst_ImpCaFiUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_ImpCaFiUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_ImpCaFiUnNec)
            ' ChkLst_SpecEno is a full Yes, No and UnNec triple added among the later columns.
            ' Code that reaches checklist triples by position has to include it here, not
            ' alongside the earlier triples.
            dcChkLst_SpecEnoYes = New System.Data.DataColumn("ChkLst_SpecEnoYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_SpecEnoYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_SpecEnoYes)
            dcChkLst_SpecEnoNo = New System.Data.DataColumn("ChkLst_SpecEnoNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_SpecEnoNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_SpecEnoNo)
            dcChkLst_SpecEnoUnNec = New System.Data.DataColumn("ChkLst_SpecEnoUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_SpecEnoUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_SpecEnoUnNec)
            ' DatVarISA and OraVarISA are far from the ChkLst_ISA triple added much earlier. The
            ' date and time of that checklist item do not sit next to its flags.
            dcDatVarISA = New System.Data.DataColumn("DatVarISA", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarISA.MaxLength = 8
            Me.Columns.Add(dcDatVarISA)
            dcOraVarISA = New System.Data.DataColumn("OraVarISA", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarISA.MaxLength = 6
            Me.Columns.Add(dcOraVarISA)
            ' The Q suffix is added to each family here rather than inside it: RichQ, CompQ,
            ' Comp_VQ, NumVQ, NumCS, StpQ and StatoMessaggiVQ follow one another. Counting
            ' positions from RichA does not reach RichQ within the Rich group.
            dcRichQ = New System.Data.DataColumn("RichQ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcRichQ.MaxLength = 1
            Me.Columns.Add(dcRichQ)
            dcCompQ = New System.Data.DataColumn("CompQ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompQ.MaxLength = 1
            Me.Columns.Add(dcCompQ)
            dcComp_VQ = New System.Data.DataColumn("Comp_VQ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComp_VQ.MaxLength = 1
            Me.Columns.Add(dcComp_VQ)
            dcNumVQ = New System.Data.DataColumn("NumVQ", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumVQ)
            ' NumCS is Short and stands beside NumVQ. It has no link to RichCS or CompCS apart
            ' from the shared suffix.
            dcNumCS = New System.Data.DataColumn("NumCS", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumCS)
            dcStpQ = New System.Data.DataColumn("StpQ", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStpQ.MaxLength = 1
            Me.Columns.Add(dcStpQ)
            dcStatoMessaggiVQ = New System.Data.DataColumn("StatoMessaggiVQ", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiVQ)
            ' FlagEsoneroVistoConf is Short, while EsoneroVistoConf, next to it, is a
            ' one-character String. Similar names with different types mean a value copied between
            ' them goes through conversion.
            dcFlagEsoneroVistoConf = New System.Data.DataColumn("FlagEsoneroVistoConf", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcFlagEsoneroVistoConf)
            dcEsoneroVistoConf = New System.Data.DataColumn("EsoneroVistoConf", GetType(String), Nothing, System.Data.MappingType.Element)
            dcEsoneroVistoConf.MaxLength = 1
            Me.Columns.Add(dcEsoneroVistoConf)
            ' SocIvaGruppo is a one-character flag, and IVATrasfSocIvaGruppo is a Long. The Long
            ' column holds whole numbers only and follows the same conversion rule as
            ' ChkLstB_IvaDov.
            dcSocIvaGruppo = New System.Data.DataColumn("SocIvaGruppo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSocIvaGruppo.MaxLength = 1
            Me.Columns.Add(dcSocIvaGruppo)
            dcIVATrasfSocIvaGruppo = New System.Data.DataColumn("IVATrasfSocIvaGruppo", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIVATrasfSocIvaGruppo)
            ' StatoMessaggiVP and the DatVarCompVP and OraVarCompVP pair are added late, apart
            ' from the earlier StatoMessaggi and Comp_V groups.
            dcStatoMessaggiVP = New System.Data.DataColumn("StatoMessaggiVP", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiVP)
            dcDatVarCompVP = New System.Data.DataColumn("DatVarCompVP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarCompVP.MaxLength = 8
            Me.Columns.Add(dcDatVarCompVP)
            dcOraVarCompVP = New System.Data.DataColumn("OraVarCompVP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarCompVP.MaxLength = 6
            Me.Columns.Add(dcOraVarCompVP)
            ' ImpCasFiscEseguito is a one-character flag. It is separate from the ChkLst_ImpCaFi
            ' triple, which uses an abbreviated form of a similar prefix.
            dcImpCasFiscEseguito = New System.Data.DataColumn("ImpCasFiscEseguito", GetType(String), Nothing, System.Data.MappingType.Element)
            dcImpCasFiscEseguito.MaxLength = 1
            Me.Columns.Add(dcImpCasFiscEseguito)
            ' ChkLst_SpecOleo is the last checklist triple in the table. It keeps the Yes, No and
            ' UnNec pattern.
            dcChkLst_SpecOleoYes = New System.Data.DataColumn("ChkLst_SpecOleoYes", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_SpecOleoYes.MaxLength = 1
            Me.Columns.Add(dcChkLst_SpecOleoYes)
            dcChkLst_SpecOleoNo = New System.Data.DataColumn("ChkLst_SpecOleoNo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_SpecOleoNo.MaxLength = 1
            Me.Columns.Add(dcChkLst_SpecOleoNo)
            dcChkLst_SpecOleoUnNec = New System.Data.DataColumn("ChkLst_SpecOleoUnNec", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChkLst_SpecOleoUnNec.MaxLength = 1
            Me.Columns.Add(dcChkLst_SpecOleoUnNec)
            ' ConsideraVersato and StatoMessaggiCS are Short. StatoMessaggiCS stands apart from
            ' the rest of its family.
            dcConsideraVersato = New System.Data.DataColumn("ConsideraVersato", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcConsideraVersato)
            dcStatoMessaggiCS = New System.Data.DataColumn("StatoMessaggiCS", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoMessaggiCS)
            ' StatoArchModIva, StatoArchImpegno and StatoArchModIva26PR are three Short columns
            ' that start each new row as DBNull.
            dcStatoArchModIva = New System.Data.DataColumn("StatoArchModIva", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoArchModIva)
            dcStatoArchImpegno = New System.Data.DataColumn("StatoArchImpegno", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoArchImpegno)
            dcStatoArchModIva26PR = New System.Data.DataColumn("StatoArchModIva26PR", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStatoArchModIva26PR)
            ' Two Arch triples follow: DatVarArch, OraVarArch and SiglaOpArch, then the same three
            ' with "26PR" appended. Each triple has the widths 8, 6 and 10.
            dcDatVarArch = New System.Data.DataColumn("DatVarArch", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarArch.MaxLength = 8
            Me.Columns.Add(dcDatVarArch)
            dcOraVarArch = New System.Data.DataColumn("OraVarArch", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarArch.MaxLength = 6
            Me.Columns.Add(dcOraVarArch)
            dcSiglaOpArch = New System.Data.DataColumn("SiglaOpArch", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSiglaOpArch.MaxLength = 10
            Me.Columns.Add(dcSiglaOpArch)
            dcDatVarArch26PR = New System.Data.DataColumn("DatVarArch26PR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarArch26PR.MaxLength = 8
            Me.Columns.Add(dcDatVarArch26PR)
            dcOraVarArch26PR = New System.Data.DataColumn("OraVarArch26PR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarArch26PR.MaxLength = 6
            Me.Columns.Add(dcOraVarArch26PR)
            dcSiglaOpArch26PR = New System.Data.DataColumn("SiglaOpArch26PR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSiglaOpArch26PR.MaxLength = 10
            Me.Columns.Add(dcSiglaOpArch26PR)
            ' PubblicaModIva, NotificaModIva and their 26PR variants are four independent
            ' one-character flags. No constraint ties a 26PR flag to its plain partner.
            dcPubblicaModIva = New System.Data.DataColumn("PubblicaModIva", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPubblicaModIva.MaxLength = 1
            Me.Columns.Add(dcPubblicaModIva)
            dcNotificaModIva = New System.Data.DataColumn("NotificaModIva", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNotificaModIva.MaxLength = 1
            Me.Columns.Add(dcNotificaModIva)
            dcPubblicaModIva26PR = New System.Data.DataColumn("PubblicaModIva26PR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPubblicaModIva26PR.MaxLength = 1
            Me.Columns.Add(dcPubblicaModIva26PR)
            dcNotificaModIva26PR = New System.Data.DataColumn("NotificaModIva26PR", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNotificaModIva26PR.MaxLength = 1
            Me.Columns.Add(dcNotificaModIva26PR)
            'Campi Aggiunti per gestire la tabella IVA_088 Unificata
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc is the third column of the composite key, with up to 3 characters. Unlike
            ' ChiavePadre and ChiaveCustom, it carries no "PK" extended property, although the
            ' constraint at the end of InitClass includes it in the primary key.
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' The numbers are generated per DataTable instance, not by a store. With seed 1 and
            ' step 1, the first added row gets 1 and the next gets 2. When rows are loaded with
            ' explicit values, the counter moves past the highest value seen. For example, after
            ' loading rows numbered 1 to 40, the next new row gets 41. The column is Integer, so
            ' bridator ceiling is 2147483647.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False is safe here only because AutoIncrement fills a value for each new
            ' row. Without the auto number, a row added with no value in this column would raise
            ' NoNullAllowedException.
            dcSys_Identity.AllowDBNull = False
            ' The next auto number is taken when a row is created with NewRow, not when it is
            ' added to the table. If NewRow returns 1 and that row is discarded, the next NewRow
            ' returns 2. Sys_Identity is not in any constraint, so two rows loaded with the same
            ' explicit value are both accepted.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic is a required Integer with no default and no auto number. A caller has to
            ' assign it on every new row before Rows.Add, or the add raises
            ' NoNullAllowedException. It is not part of the key, so many rows may share one value.
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' The constraint has to come after the three key columns are in Columns, because it
            ' can only refer to columns already in the table. Passing True makes ChiavePadre,
            ' ChiaveCustom and Sys_NumArc the primary key, in that order, so Rows.Find(New
            ' Object() {"0001", "ABC1234", "001"}) looks a row up by all three. A second row with
            ' the same three values raises ConstraintException when constraints are enforced, with
            ' string equality following the table's CaseSensitive setting.
            Me.Constraints.Add(New System.Data.UniqueConstraint("UqcIVA_088", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub

#End Region

    End Class

End Class
