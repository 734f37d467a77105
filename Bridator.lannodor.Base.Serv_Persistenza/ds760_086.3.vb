' Defines a strongly typed table and its row class inside the ds760_086 data set. The table
' exposes a DataColumn for each field through read-only properties, wraps its row collection in
' typed add, remove, index, enumerate and key-lookup members, and makes every row it builds a
' _760_086Row. Each row keeps a typed reference to its owning table from construction, and its
' properties use that table's Column properties to locate cells. Those properties hand the raw
' cell and the column name to the GetFieldString, GetFieldDec and SetField helpers for conversion.
' Key lookups take ChiavePadre, ChiaveCustom and Sys_NumArc in that order. Option Strict Off lets
' implicit narrowing and late-bound calls compile, so type mismatches in these calls show up at
' run time rather than at build time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_086
    Inherits DataSetBase

#Region "DataTable"

#Region " _760_086DataTable "
    Partial Public Class _760_086DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Columns "
        ''' <summary>
        ''' Each Column property returns the column object held in bridator dc field. The row
        ''' accessors read their values through these objects, so a dc field that is Nothing
        ''' makes every accessor for that column fail.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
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
        ''' Supplies the first of the three values FindByKey passes to Rows.Find. The lookup
        ''' compares values with the primary key columns by position, so it only finds the intended
        ''' row when the key lists this column first, then ChiaveCustom, then Sys_NumArc.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' Second value in the FindByKey lookup. Its row property is a plain string, so a key
        ''' lookup compares the caller's string with this cell under the table's CaseSensitive
        ''' setting.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CodCompColumn() As DataColumn
            Get
                Return dcCodComp
            End Get
        End Property

        Public ReadOnly Property CompUnicoPrecColumn() As DataColumn
            Get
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
                Return dcCalcolo
            End Get
        End Property

        ''' <summary>
        ''' From here the column properties fall into the prefix groups A_, B_, C_, D_ and E_,
        ''' followed by Comp_A to Comp_E, which carry one of the same letters each. The prefix is
        ''' only part of each name: none of these accessors ties one group to another or computes
        ''' anything, they only return the column objects.
        ''' </summary>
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
                Return dcA_MaggIresIAcc
            End Get
        End Property

        Public ReadOnly Property A_MaggIresIIAccColumn() As DataColumn
            Get
                Return dcA_MaggIresIIAcc
            End Get
        End Property

        Public ReadOnly Property A_AddIresIAccColumn() As DataColumn
            Get
                Return dcA_AddIresIAcc
            End Get
        End Property

        Public ReadOnly Property A_AddIresIIAccColumn() As DataColumn
            Get
                Return dcA_AddIresIIAcc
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

        Public ReadOnly Property A_NumTotQuaCompCNMColumn() As DataColumn
            Get
                Return dcA_NumTotQuaCompCNM
            End Get
        End Property

        Public ReadOnly Property A_TariffaCNMColumn() As DataColumn
            Get
                Return dcA_TariffaCNM
            End Get
        End Property

        Public ReadOnly Property A_CompensoCNMColumn() As DataColumn
            Get
                Return dcA_CompensoCNM
            End Get
        End Property

        Public ReadOnly Property A_ImpQuoConsColumn() As DataColumn
            Get
                Return dcA_ImpQuoCons
            End Get
        End Property

        Public ReadOnly Property A_ImpQuoTrustColumn() As DataColumn
            Get
                Return dcA_ImpQuoTrust
            End Get
        End Property

        Public ReadOnly Property A_ImpQuoTraspColumn() As DataColumn
            Get
                Return dcA_ImpQuoTrasp
            End Get
        End Property

        Public ReadOnly Property A_ImpQuoInvioDicRedColumn() As DataColumn
            Get
                Return dcA_ImpQuoInvioDicRed
            End Get
        End Property

        Public ReadOnly Property A_ImpQuoInvioDicIrapColumn() As DataColumn
            Get
                Return dcA_ImpQuoInvioDicIrap
            End Get
        End Property

        ''' <summary>
        ''' B_ and E_ share the same tail of columns, Perc, Minimo, Massimo, CalTotale and Totale,
        ''' after one leading column each (B_ReddEuro and E_TotCompPos). Code written against one
        ''' group's columns can therefore be matched on the other by swapping which Column property
        ''' it uses.
        ''' </summary>
        Public ReadOnly Property B_ReddEuroColumn() As DataColumn
            Get
                Return dcB_ReddEuro
            End Get
        End Property

        Public ReadOnly Property B_PercColumn() As DataColumn
            Get
                Return dcB_Perc
            End Get
        End Property

        Public ReadOnly Property B_MinimoColumn() As DataColumn
            Get
                Return dcB_Minimo
            End Get
        End Property

        Public ReadOnly Property B_MassimoColumn() As DataColumn
            Get
                Return dcB_Massimo
            End Get
        End Property

        Public ReadOnly Property B_CalTotaleColumn() As DataColumn
            Get
                Return dcB_CalTotale
            End Get
        End Property

        Public ReadOnly Property B_TotaleColumn() As DataColumn
            Get
                Return dcB_Totale
            End Get
        End Property

        ''' <summary>
        ''' The C_ group repeats a pattern for the suffixes RA, RB, RH, RL, RM, RO and Soci: a C_Num
        ''' column, a plain C_ column and, further down, a C_Fra column for each suffix. C_Totale
        ''' stands alone between the RB and RH pairs and has no Num or Fra partner.
        ''' </summary>
        Public ReadOnly Property C_NumRAColumn() As DataColumn
            Get
                Return dcC_NumRA
            End Get
        End Property

        Public ReadOnly Property C_RAColumn() As DataColumn
            Get
                Return dcC_RA
            End Get
        End Property

        Public ReadOnly Property C_NumRBColumn() As DataColumn
            Get
                Return dcC_NumRB
            End Get
        End Property

        Public ReadOnly Property C_RBColumn() As DataColumn
            Get
                Return dcC_RB
            End Get
        End Property

        Public ReadOnly Property C_TotaleColumn() As DataColumn
            Get
                Return dcC_Totale
            End Get
        End Property

        Public ReadOnly Property C_NumRHColumn() As DataColumn
            Get
                Return dcC_NumRH
            End Get
        End Property

        Public ReadOnly Property C_RHColumn() As DataColumn
            Get
                Return dcC_RH
            End Get
        End Property

        Public ReadOnly Property C_NumRLColumn() As DataColumn
            Get
                Return dcC_NumRL
            End Get
        End Property

        Public ReadOnly Property C_RLColumn() As DataColumn
            Get
                Return dcC_RL
            End Get
        End Property

        Public ReadOnly Property C_NumRMColumn() As DataColumn
            Get
                Return dcC_NumRM
            End Get
        End Property

        Public ReadOnly Property C_RMColumn() As DataColumn
            Get
                Return dcC_RM
            End Get
        End Property

        Public ReadOnly Property C_NumROColumn() As DataColumn
            Get
                Return dcC_NumRO
            End Get
        End Property

        Public ReadOnly Property C_ROColumn() As DataColumn
            Get
                Return dcC_RO
            End Get
        End Property

        Public ReadOnly Property C_NumSociColumn() As DataColumn
            Get
                Return dcC_NumSoci
            End Get
        End Property

        Public ReadOnly Property C_SociColumn() As DataColumn
            Get
                Return dcC_Soci
            End Get
        End Property

        Public ReadOnly Property C_FraRAColumn() As DataColumn
            Get
                Return dcC_FraRA
            End Get
        End Property

        Public ReadOnly Property C_FraRBColumn() As DataColumn
            Get
                Return dcC_FraRB
            End Get
        End Property

        Public ReadOnly Property C_FraRHColumn() As DataColumn
            Get
                Return dcC_FraRH
            End Get
        End Property

        Public ReadOnly Property C_FraRLColumn() As DataColumn
            Get
                Return dcC_FraRL
            End Get
        End Property

        Public ReadOnly Property C_FraRMColumn() As DataColumn
            Get
                Return dcC_FraRM
            End Get
        End Property

        Public ReadOnly Property C_FraROColumn() As DataColumn
            Get
                Return dcC_FraRO
            End Get
        End Property

        Public ReadOnly Property C_FraSociColumn() As DataColumn
            Get
                Return dcC_FraSoci
            End Get
        End Property

        ''' <summary>
        ''' Every D_ column from D_IC to D_Studi except D_Totale has a D_NumMod partner with the
        ''' same suffix, declared below in the same order. Code that pairs the two lists by position
        ''' must skip D_Totale.
        ''' </summary>
        Public ReadOnly Property D_ICColumn() As DataColumn
            Get
                Return dcD_IC
            End Get
        End Property

        Public ReadOnly Property D_RFColumn() As DataColumn
            Get
                Return dcD_RF
            End Get
        End Property

        Public ReadOnly Property D_TRColumn() As DataColumn
            Get
                Return dcD_TR
            End Get
        End Property

        Public ReadOnly Property D_OPColumn() As DataColumn
            Get
                Return dcD_OP
            End Get
        End Property

        Public ReadOnly Property D_RJColumn() As DataColumn
            Get
                Return dcD_RJ
            End Get
        End Property

        Public ReadOnly Property D_TNColumn() As DataColumn
            Get
                Return dcD_TN
            End Get
        End Property

        Public ReadOnly Property D_GNColumn() As DataColumn
            Get
                Return dcD_GN
            End Get
        End Property

        Public ReadOnly Property D_GCColumn() As DataColumn
            Get
                Return dcD_GC
            End Get
        End Property

        Public ReadOnly Property D_PNColumn() As DataColumn
            Get
                Return dcD_PN
            End Get
        End Property

        Public ReadOnly Property D_CEColumn() As DataColumn
            Get
                Return dcD_CE
            End Get
        End Property

        Public ReadOnly Property D_RIColumn() As DataColumn
            Get
                Return dcD_RI
            End Get
        End Property

        Public ReadOnly Property D_RMColumn() As DataColumn
            Get
                Return dcD_RM
            End Get
        End Property

        Public ReadOnly Property D_RQColumn() As DataColumn
            Get
                Return dcD_RQ
            End Get
        End Property

        Public ReadOnly Property D_RUColumn() As DataColumn
            Get
                Return dcD_RU
            End Get
        End Property

        Public ReadOnly Property D_RVColumn() As DataColumn
            Get
                Return dcD_RV
            End Get
        End Property

        Public ReadOnly Property D_RKColumn() As DataColumn
            Get
                Return dcD_RK
            End Get
        End Property

        Public ReadOnly Property D_ROColumn() As DataColumn
            Get
                Return dcD_RO
            End Get
        End Property

        Public ReadOnly Property D_RSColumn() As DataColumn
            Get
                Return dcD_RS
            End Get
        End Property

        Public ReadOnly Property D_RZColumn() As DataColumn
            Get
                Return dcD_RZ
            End Get
        End Property

        Public ReadOnly Property D_FCColumn() As DataColumn
            Get
                Return dcD_FC
            End Get
        End Property

        Public ReadOnly Property D_RXColumn() As DataColumn
            Get
                Return dcD_RX
            End Get
        End Property

        Public ReadOnly Property D_ACColumn() As DataColumn
            Get
                Return dcD_AC
            End Get
        End Property

        Public ReadOnly Property D_NFColumn() As DataColumn
            Get
                Return dcD_NF
            End Get
        End Property

        Public ReadOnly Property D_NRColumn() As DataColumn
            Get
                Return dcD_NR
            End Get
        End Property

        Public ReadOnly Property D_NXColumn() As DataColumn
            Get
                Return dcD_NX
            End Get
        End Property

        Public ReadOnly Property D_NIColumn() As DataColumn
            Get
                Return dcD_NI
            End Get
        End Property

        Public ReadOnly Property D_MFColumn() As DataColumn
            Get
                Return dcD_MF
            End Get
        End Property

        Public ReadOnly Property D_MRColumn() As DataColumn
            Get
                Return dcD_MR
            End Get
        End Property

        Public ReadOnly Property D_MXColumn() As DataColumn
            Get
                Return dcD_MX
            End Get
        End Property

        Public ReadOnly Property D_CNColumn() As DataColumn
            Get
                Return dcD_CN
            End Get
        End Property

        Public ReadOnly Property D_CSColumn() As DataColumn
            Get
                Return dcD_CS
            End Get
        End Property

        Public ReadOnly Property D_NEColumn() As DataColumn
            Get
                Return dcD_NE
            End Get
        End Property

        Public ReadOnly Property D_MEColumn() As DataColumn
            Get
                Return dcD_ME
            End Get
        End Property

        Public ReadOnly Property D_CCColumn() As DataColumn
            Get
                Return dcD_CC
            End Get
        End Property

        Public ReadOnly Property D_CKColumn() As DataColumn
            Get
                Return dcD_CK
            End Get
        End Property

        Public ReadOnly Property D_NCColumn() As DataColumn
            Get
                Return dcD_NC
            End Get
        End Property

        Public ReadOnly Property D_MCColumn() As DataColumn
            Get
                Return dcD_MC
            End Get
        End Property

        Public ReadOnly Property D_RAColumn() As DataColumn
            Get
                Return dcD_RA
            End Get
        End Property

        Public ReadOnly Property D_RBColumn() As DataColumn
            Get
                Return dcD_RB
            End Get
        End Property

        Public ReadOnly Property D_RHColumn() As DataColumn
            Get
                Return dcD_RH
            End Get
        End Property

        Public ReadOnly Property D_RTColumn() As DataColumn
            Get
                Return dcD_RT
            End Get
        End Property

        Public ReadOnly Property D_RLColumn() As DataColumn
            Get
                Return dcD_RL
            End Get
        End Property

        Public ReadOnly Property D_DIColumn() As DataColumn
            Get
                Return dcD_DI
            End Get
        End Property

        Public ReadOnly Property D_VOColumn() As DataColumn
            Get
                Return dcD_VO
            End Get
        End Property

        Public ReadOnly Property D_TotaleColumn() As DataColumn
            Get
                Return dcD_Totale
            End Get
        End Property

        Public ReadOnly Property D_ISColumn() As DataColumn
            Get
                Return dcD_IS
            End Get
        End Property

        Public ReadOnly Property D_IRColumn() As DataColumn
            Get
                Return dcD_IR
            End Get
        End Property

        Public ReadOnly Property D_RNColumn() As DataColumn
            Get
                Return dcD_RN
            End Get
        End Property

        Public ReadOnly Property D_StudiColumn() As DataColumn
            Get
                Return dcD_Studi
            End Get
        End Property

        ''' <summary>
        ''' D_NumModIC pairs with D_IC above. From D_NumModIS onward the partner list is offset by
        ''' one place because D_Totale has no counterpart: D_IS is the 46th D_ column, but
        ''' D_NumModIS is the 45th D_NumMod column.
        ''' </summary>
        Public ReadOnly Property D_NumModICColumn() As DataColumn
            Get
                Return dcD_NumModIC
            End Get
        End Property

        Public ReadOnly Property D_NumModRFColumn() As DataColumn
            Get
                Return dcD_NumModRF
            End Get
        End Property

        Public ReadOnly Property D_NumModTRColumn() As DataColumn
            Get
                Return dcD_NumModTR
            End Get
        End Property

        Public ReadOnly Property D_NumModOPColumn() As DataColumn
            Get
                Return dcD_NumModOP
            End Get
        End Property

        Public ReadOnly Property D_NumModRJColumn() As DataColumn
            Get
                Return dcD_NumModRJ
            End Get
        End Property

        Public ReadOnly Property D_NumModTNColumn() As DataColumn
            Get
                Return dcD_NumModTN
            End Get
        End Property

        Public ReadOnly Property D_NumModGNColumn() As DataColumn
            Get
                Return dcD_NumModGN
            End Get
        End Property

        Public ReadOnly Property D_NumModGCColumn() As DataColumn
            Get
                Return dcD_NumModGC
            End Get
        End Property

        Public ReadOnly Property D_NumModPNColumn() As DataColumn
            Get
                Return dcD_NumModPN
            End Get
        End Property

        Public ReadOnly Property D_NumModCEColumn() As DataColumn
            Get
                Return dcD_NumModCE
            End Get
        End Property

        Public ReadOnly Property D_NumModRIColumn() As DataColumn
            Get
                Return dcD_NumModRI
            End Get
        End Property

        Public ReadOnly Property D_NumModRMColumn() As DataColumn
            Get
                Return dcD_NumModRM
            End Get
        End Property

        Public ReadOnly Property D_NumModRQColumn() As DataColumn
            Get
                Return dcD_NumModRQ
            End Get
        End Property

        Public ReadOnly Property D_NumModRUColumn() As DataColumn
            Get
                Return dcD_NumModRU
            End Get
        End Property

        Public ReadOnly Property D_NumModRVColumn() As DataColumn
            Get
                Return dcD_NumModRV
            End Get
        End Property

        Public ReadOnly Property D_NumModRKColumn() As DataColumn
            Get
                Return dcD_NumModRK
            End Get
        End Property

        Public ReadOnly Property D_NumModROColumn() As DataColumn
            Get
                Return dcD_NumModRO
            End Get
        End Property

        Public ReadOnly Property D_NumModRSColumn() As DataColumn
            Get
                Return dcD_NumModRS
            End Get
        End Property

        Public ReadOnly Property D_NumModRZColumn() As DataColumn
            Get
                Return dcD_NumModRZ
            End Get
        End Property

        Public ReadOnly Property D_NumModFCColumn() As DataColumn
            Get
                Return dcD_NumModFC
            End Get
        End Property

        Public ReadOnly Property D_NumModRXColumn() As DataColumn
            Get
                Return dcD_NumModRX
            End Get
        End Property

        Public ReadOnly Property D_NumModACColumn() As DataColumn
            Get
                Return dcD_NumModAC
            End Get
        End Property

        Public ReadOnly Property D_NumModNFColumn() As DataColumn
            Get
                Return dcD_NumModNF
            End Get
        End Property

        Public ReadOnly Property D_NumModNRColumn() As DataColumn
            Get
                Return dcD_NumModNR
            End Get
        End Property

        Public ReadOnly Property D_NumModNXColumn() As DataColumn
            Get
                Return dcD_NumModNX
            End Get
        End Property

        Public ReadOnly Property D_NumModNIColumn() As DataColumn
            Get
                Return dcD_NumModNI
            End Get
        End Property

        Public ReadOnly Property D_NumModMFColumn() As DataColumn
            Get
                Return dcD_NumModMF
            End Get
        End Property

        Public ReadOnly Property D_NumModMRColumn() As DataColumn
            Get
                Return dcD_NumModMR
            End Get
        End Property

        Public ReadOnly Property D_NumModMXColumn() As DataColumn
            Get
                Return dcD_NumModMX
            End Get
        End Property

        Public ReadOnly Property D_NumModCNColumn() As DataColumn
            Get
                Return dcD_NumModCN
            End Get
        End Property

        Public ReadOnly Property D_NumModCSColumn() As DataColumn
            Get
                Return dcD_NumModCS
            End Get
        End Property

        Public ReadOnly Property D_NumModNEColumn() As DataColumn
            Get
                Return dcD_NumModNE
            End Get
        End Property

        Public ReadOnly Property D_NumModMEColumn() As DataColumn
            Get
                Return dcD_NumModME
            End Get
        End Property

        Public ReadOnly Property D_NumModCCColumn() As DataColumn
            Get
                Return dcD_NumModCC
            End Get
        End Property

        Public ReadOnly Property D_NumModCKColumn() As DataColumn
            Get
                Return dcD_NumModCK
            End Get
        End Property

        Public ReadOnly Property D_NumModNCColumn() As DataColumn
            Get
                Return dcD_NumModNC
            End Get
        End Property

        Public ReadOnly Property D_NumModMCColumn() As DataColumn
            Get
                Return dcD_NumModMC
            End Get
        End Property

        Public ReadOnly Property D_NumModRAColumn() As DataColumn
            Get
                Return dcD_NumModRA
            End Get
        End Property

        Public ReadOnly Property D_NumModRBColumn() As DataColumn
            Get
                Return dcD_NumModRB
            End Get
        End Property

        Public ReadOnly Property D_NumModRHColumn() As DataColumn
            Get
                Return dcD_NumModRH
            End Get
        End Property

        Public ReadOnly Property D_NumModRTColumn() As DataColumn
            Get
                Return dcD_NumModRT
            End Get
        End Property

        Public ReadOnly Property D_NumModRLColumn() As DataColumn
            Get
                Return dcD_NumModRL
            End Get
        End Property

        Public ReadOnly Property D_NumModDIColumn() As DataColumn
            Get
                Return dcD_NumModDI
            End Get
        End Property

        Public ReadOnly Property D_NumModVOColumn() As DataColumn
            Get
                Return dcD_NumModVO
            End Get
        End Property

        Public ReadOnly Property D_NumModISColumn() As DataColumn
            Get
                Return dcD_NumModIS
            End Get
        End Property

        Public ReadOnly Property D_NumModIRColumn() As DataColumn
            Get
                Return dcD_NumModIR
            End Get
        End Property

        Public ReadOnly Property D_NumModRNColumn() As DataColumn
            Get
                Return dcD_NumModRN
            End Get
        End Property

        Public ReadOnly Property D_NumModStudiColumn() As DataColumn
            Get
                Return dcD_NumModStudi
            End Get
        End Property

        Public ReadOnly Property E_TotCompPosColumn() As DataColumn
            Get
                Return dcE_TotCompPos
            End Get
        End Property

        Public ReadOnly Property E_PercColumn() As DataColumn
            Get
                Return dcE_Perc
            End Get
        End Property

        Public ReadOnly Property E_MinimoColumn() As DataColumn
            Get
                Return dcE_Minimo
            End Get
        End Property

        Public ReadOnly Property E_MassimoColumn() As DataColumn
            Get
                Return dcE_Massimo
            End Get
        End Property

        Public ReadOnly Property E_CalTotaleColumn() As DataColumn
            Get
                Return dcE_CalTotale
            End Get
        End Property

        Public ReadOnly Property E_TotaleColumn() As DataColumn
            Get
                Return dcE_Totale
            End Get
        End Property

        Public ReadOnly Property CalcTotColumn() As DataColumn
            Get
                Return dcCalcTot
            End Get
        End Property

        Public ReadOnly Property MaxCompColumn() As DataColumn
            Get
                Return dcMaxComp
            End Get
        End Property

        Public ReadOnly Property CompensoColumn() As DataColumn
            Get
                Return dcCompenso
            End Get
        End Property

        ''' <summary>
        ''' Comp_A to Comp_E take one column per prefix letter used above. Like every other column
        ''' accessor here they perform no calculation or check.
        ''' </summary>
        Public ReadOnly Property Comp_AColumn() As DataColumn
            Get
                Return dcComp_A
            End Get
        End Property

        Public ReadOnly Property Comp_BColumn() As DataColumn
            Get
                Return dcComp_B
            End Get
        End Property

        Public ReadOnly Property Comp_CColumn() As DataColumn
            Get
                Return dcComp_C
            End Get
        End Property

        Public ReadOnly Property Comp_DColumn() As DataColumn
            Get
                Return dcComp_D
            End Get
        End Property

        Public ReadOnly Property Comp_EColumn() As DataColumn
            Get
                Return dcComp_E
            End Get
        End Property

        Public ReadOnly Property PagatoColumn() As DataColumn
            Get
                Return dcPagato
            End Get
        End Property

        ''' <summary>
        ''' A_ImpQuoInvioDicCNM is declared here, apart from A_ImpQuoInvioDicRed and
        ''' A_ImpQuoInvioDicIrap. A property's position in the list has no effect, since each one
        ''' simply returns its own field.
        ''' </summary>
        Public ReadOnly Property A_ImpQuoInvioDicCNMColumn() As DataColumn
            Get
                Return dcA_ImpQuoInvioDicCNM
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the third value FindByKey passes to Rows.Find, after ChiavePadre and
        ''' ChiaveCustom.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

#End Region

        ''' <summary>
        ''' Counts every entry in the Rows collection, which still holds rows marked Deleted until
        ''' AcceptChanges runs, so the number can exceed the rows in active use. Reading a field of
        ''' such a row through the typed properties raises DeletedRowInaccessibleException.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Valid indexes run from 0 to Count - 1; any other index raises IndexOutOfRangeException
        ''' from the row collection. Index order is the order of the Rows collection, not any sort
        ''' or view order, so a DataView over this table may list the same rows differently.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_086Row
            Get
                ' The cast holds for rows that belong to this table, because NewRowFromBuilder
                ' builds each row the table creates as a _760_086Row.
                Return CType(Me.Rows(index), _760_086Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone creates a new instance of the same runtime type and copies the schema
            ' but no rows, so the narrowing cast succeeds and the result starts empty.
            Dim cln As _760_086DataTable = CType(MyBase.Clone(), _760_086DataTable)
            ' InitVars runs on the copy before it is returned, so whatever field setup it performs
            ' applies to the copy's own schema. The copy's Column properties read those fields,
            ' and every typed row accessor on the clone reads the Column properties.
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_086Row() As _760_086Row
            ' NewRow goes through NewRowFromBuilder, so the result is typed. It starts detached,
            ' holding the columns' default values, and joins the table only when passed to
            ' Add_760_086Row. Until then Count, Item, enumeration and FindByKey do not see it.
            Return CType(Me.NewRow(), _760_086Row)
        End Function

        Public Sub Remove_760_086Row(ByVal row As _760_086Row)
            ' Rows.Remove takes the row out of the collection outright rather than marking it
            ' Deleted, so no pending deletion is left for later change processing. Calling Delete
            ' on the row instead keeps it in the table with RowState Deleted. Passing a row that
            ' is not in this table raises an exception.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_086Row(ByVal row As _760_086Row)
            ' Rows.Add raises ArgumentException for a row that already belongs to a table. While
            ' constraints are enforced it also raises ConstraintException when the row's
            ' ChiavePadre, ChiaveCustom and Sys_NumArc equal those of an existing row, given that
            ' these columns form the primary key FindByKey relies on.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Hands out the Rows collection's own enumerator, so a For Each over the table yields
            ' _760_086Row objects typed as Object and includes rows marked Deleted. Adding or
            ' removing rows during the loop breaks the enumeration.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The table calls this for each row it creates, whether through NewRow, Rows.Add with
            ' a value array or data loading, so each row it holds is a _760_086Row. The casts in
            ' Item, New_760_086Row and FindByKey depend on this.
            Return New _760_086Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Reports the row class to the base DataTable, which uses it when allocating row
            ' arrays. Arrays returned by methods such as Select can therefore be cast to arrays of
            ' _760_086Row.
            Return GetType(_760_086Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_086Row
            ' Values go to Rows.Find in the order ChiavePadre, ChiaveCustom, Sys_NumArc and must
            ' line up with the primary key columns in that order. FindByKey("P1", "C1", "A1")
            ' returns the row whose three cells hold those strings, or Nothing when no row
            ' matches. Without a primary key, Find raises MissingPrimaryKeyException. A key whose
            ' column count differs from three raises ArgumentException.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_086Row)
        End Function

    End Class

#End Region

#End Region

#Region "Row"

#Region " _760_086Row "
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_086Row
        Inherits DataRowBase

        ''' <summary>
        ''' Friend limits construction to this assembly. The builder supplied by the table's
        ''' NewRowFromBuilder binds the new row to that table, which the next line depends on.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table once, already typed, so each property reaches the Column
            ' objects without recasting Me.Table. The cast holds for rows built by
            ' _760_086DataTable.NewRowFromBuilder; a builder from any other table type would make
            ' it throw InvalidCastException.
            Me.dt760_086 = CType(Me.Table, _760_086DataTable)
        End Sub

#Region " Properties "

        ''' <summary>
        ''' Each string property below has the same shape. The getter reads the raw cell with
        ''' Me(column), which may be DBNull.Value, and leaves conversion to GetFieldString along
        ''' with the column name. The setter hands the current cell, the new value and the column
        ''' name to SetField. With DebuggerStepThrough on the class, the debugger steps over these
        ''' accessors instead of into them.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_086.FLAGColumn), dt760_086.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The new value can reach the row only through SetField's first argument. If that
                ' parameter is ByRef, Visual Basic writes the argument back through the row's
                ' default indexer when the call returns. Writing to a row in Deleted state raises
                ' DeletedRowInaccessibleException.
                SetField(Me(dt760_086.FLAGColumn), value, dt760_086.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                ' DatVar and OraVar are held as strings, so this property does no date or time
                ' parsing; it returns whatever GetFieldString yields for the stored cell.
                Return GetFieldString(Me(dt760_086.DatVarColumn), dt760_086.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_086.DatVarColumn), value, dt760_086.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_086.OraVarColumn), dt760_086.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_086.OraVarColumn), value, dt760_086.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_086.FlagEditColumn), dt760_086.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_086.FlagEditColumn), value, dt760_086.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_086.ChiavePadreColumn), dt760_086.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Changing ChiavePadre on a row already in the table changes the key FindByKey
                ' must be given to reach it. While constraints are enforced and the three-column
                ' key is in place, a change that makes the key match another row's raises
                ' ConstraintException.
                SetField(Me(dt760_086.ChiavePadreColumn), value, dt760_086.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_086.ChiaveCustomColumn), dt760_086.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The key rules described for ChiavePadre apply equally to ChiaveCustom, the
                ' second key value.
                SetField(Me(dt760_086.ChiaveCustomColumn), value, dt760_086.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodComp() As String
            Get
                Return GetFieldString(Me(dt760_086.CodCompColumn), dt760_086.CodCompColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_086.CodCompColumn), value, dt760_086.CodCompColumn.ColumnName)
            End Set
        End Property

        Public Property CompUnicoPrec() As Decimal
            Get
                ' This getter performs the same read as CompUnicoPrec(False): both pass the raw
                ' cell and the column name to GetFieldDec and differ only in the final flag.
                Return GetFieldDec(Me(dt760_086.CompUnicoPrecColumn), dt760_086.CompUnicoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The only setter for CompUnicoPrec is here, because the overload taking
                ' bolNegative is read-only. The value passed is a Decimal.
                SetField(Me(dt760_086.CompUnicoPrecColumn), value, dt760_086.CompUnicoPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic picks this form when an argument is given and the read-write form when none
        ''' is, so row.CompUnicoPrec(True) can be read but never assigned.
        ''' </summary>
        Public ReadOnly Property CompUnicoPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative is passed through unchanged as GetFieldDec's last argument; how it
                ' affects the returned Decimal is decided entirely by GetFieldDec.
                Return GetFieldDec(Me(dt760_086.CompUnicoPrecColumn), dt760_086.CompUnicoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class

#End Region

#End Region

End Class
