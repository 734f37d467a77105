' Defines a typed DataSet that holds one typed table named "760_086" and keeps a field for that
' table and fields for each of its columns. A new instance builds its table through InitClass. An
' instance rebuilt from serialization reads a stored XML schema string, adds a typed table under
' that name, merges the schema in, then calls InitVars so the cached table field and the table's
' column fields match the merged result. Any step that swaps the tables out must be followed by
' InitVars, which is why Clone calls it too.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> Partial Public Class ds760_086
    Inherits DataSetBase
    ''' <summary>
    ''' Cached reference to the set's only typed table, set by InitClass or by InitVars; it stays
    ''' Nothing when a deserialized schema has no table named "760_086", and the _760_086 property
    ''' then returns Nothing.
    ''' </summary>
    Private dt760_086 As _760_086DataTable

    ''' <summary>
    ''' Builds a ready-to-use set with its typed table already in Tables, so callers can add rows
    ''' without further setup.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor that rebuilds the schema first and loads row data second, so the
    ''' rows land in columns that already exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' GetValue throws a SerializationException when no "XmlSchema" entry was stored; the value
        ' is Nothing only when the entry was stored as null, which leads to the default InitClass
        ' branch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            ' Parses the schema text into a throwaway DataSet so its tables and settings can be
            ' copied into this set.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_086") Is Nothing) Then
                ' This only creates a typed table with the source table's name. Bridator columns come
                ' from the Merge below, which adds any missing columns to the table of the same
                ' name because of MissingSchemaAction.Add.
                Me.Tables.Add(New _760_086DataTable(ds.Tables("760_086")))
            End If
            ' The name and the constraint setting come from the incoming schema rather than from
            ' InitClass defaults, since InitClass is skipped on this branch.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is False, so values from the parsed schema set take precedence over
            ' this set's own state during the merge.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinds the cached table and column fields after the merge; without this call they
            ' would still be Nothing.
            InitVars()
        Else
            ' No schema string was stored, so the default schema from InitClass is used before the
            ' data is read.
            InitClass()
        End If
        ' Runs on both branches, after the tables exist, and reads the serialized row data into
        ' them.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks up the table by name rather than trusting the current field, so it works after
    ''' deserialization or cloning; CType throws if a table with that name exists but is not a
    ''' _760_086DataTable.
    ''' </summary>
    Friend Sub InitVars()
        dt760_086 = CType(MyBase.Tables("760_086"), _760_086DataTable)
        ' The Nothing check covers a schema without this table, leaving both the set field and the
        ' column fields unbound.
        If Not dt760_086 Is Nothing Then dt760_086.InitVars()
    End Sub

    ''' <summary>
    ''' Sets up the default schema for a newly created set; it assigns the table field directly, so
    ''' InitVars is not needed on this path.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds760_086"
        MyBase.EnforceConstraints = True
        dt760_086 = New _760_086DataTable()
        MyBase.Tables.Add(dt760_086)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being serialized as a separate property,
    ''' because the typed table is rebuilt from the schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False keeps the Relations collection from being serialized as a separate property,
    ''' in the same way as ShouldSerializeTables.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, so a base or derived type
    ''' does not match; it returns Nothing when no table matches. For example,
    ''' GetType(_760_086DataTable) returns the cached table, while GetType(DataTable) returns
    ''' Nothing here.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each tabella As DataTable In MyBase.Tables
            If Equals(tabella.GetType(), objtype) Then
                ' The cast to DataTableBase throws if the matched table's type does not derive
                ' from DataTableBase.
                Return CType(tabella, DataTableBase)
            End If
        Next
        GetTabellaByType = Nothing
    End Function

    Public ReadOnly Property _760_086() As _760_086DataTable
        Get
            Return dt760_086
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies structure, not rows, and creates the copy's tables itself. InitVars then
    ''' re-reads the copy's table and column fields by name so they refer to the tables the clone
    ''' actually holds.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim dsClone As ds760_086 = CType(MyBase.Clone(), ds760_086)
        dsClone.InitVars()
        Return dsClone
    End Function

    '*** TABLE _760_086 ***********************************************************************************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> Partial Public Class _760_086DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Each field caches one column of this table so it is not looked up by name on every
        ''' access. All of them are Nothing until InitVars runs, and any whose name is missing from
        ''' the schema stays Nothing after it runs.
        ''' </summary>
        Private dcFLAG, dcDatVar, dcOraVar, dcFlagEdit, dcChiavePadre, dcChiaveCustom, dcCodComp, dcCompUnicoPrec, dcScaricato As DataColumn
        Private dcCalcolo As DataColumn
        Private dcA_Base, dcA_Totale, dcA_NumTotQuaComp, dcA_Tariffa, dcA_Compenso As DataColumn
        Private dcA_ImpQuoStudi, dcA_IresIAcc, dcA_IresIIAcc, dcA_IrapIAcc, dcA_IrapIIAcc, dcA_MaggIresIAcc, dcA_MaggIresIIAcc As DataColumn
        Private dcA_AddIresIAcc, dcA_AddIresIIAcc, dcA_EticaIAcc, dcA_EticaIIAcc, dcA_RedEstIAcc, dcA_RedEstIIAcc As DataColumn
        Private dcA_NumTotQuaCompCNM, dcA_TariffaCNM, dcA_CompensoCNM As DataColumn
        Private dcA_ImpQuoCons, dcA_ImpQuoTrust, dcA_ImpQuoTrasp, dcA_ImpQuoInvioDicRed, dcA_ImpQuoInvioDicIrap As DataColumn
        Private dcB_ReddEuro, dcB_Perc, dcB_Minimo, dcB_Massimo, dcB_CalTotale, dcB_Totale As DataColumn
        Private dcC_NumRA, dcC_RA, dcC_NumRB, dcC_RB, dcC_Totale, dcC_NumRH, dcC_RH, dcC_NumRL, dcC_RL, dcC_NumRM, dcC_RM, _
                dcC_NumRO, dcC_RO, dcC_NumSoci, dcC_Soci, _
                dcC_FraRA, dcC_FraRB, dcC_FraRH, dcC_FraRL, dcC_FraRM, dcC_FraRO, dcC_FraSoci As DataColumn
        Private dcD_IC, dcD_RF, dcD_TR, dcD_OP, dcD_RJ, dcD_TN, dcD_GN, dcD_GC, dcD_PN, dcD_CE, dcD_RI, dcD_RM, dcD_RQ, dcD_RU, dcD_RV, dcD_RK, _
                dcD_RO, dcD_RS, dcD_RZ, dcD_FC, dcD_RX, dcD_AC, dcD_NF, dcD_NR, dcD_NX, dcD_NI, _
                dcD_MF, dcD_MR, dcD_MX, dcD_CN, dcD_CS, dcD_NE, dcD_ME, dcD_CC, dcD_CK, dcD_NC, dcD_MC, _
                dcD_RA, dcD_RB, dcD_RH, dcD_RT, dcD_RL, _
                dcD_DI, dcD_VO, dcD_Totale, dcD_IS, dcD_IR, dcD_RN, dcD_Studi, _
                dcD_NumModIC, dcD_NumModRF, dcD_NumModTR, dcD_NumModOP, dcD_NumModRJ, dcD_NumModTN, dcD_NumModGN, dcD_NumModGC, dcD_NumModPN, dcD_NumModCE, _
                dcD_NumModRI, dcD_NumModRM, dcD_NumModRQ, dcD_NumModRU, dcD_NumModRV, dcD_NumModRK, dcD_NumModRO, dcD_NumModRS, dcD_NumModRZ, dcD_NumModFC, dcD_NumModRX, _
                dcD_NumModAC, dcD_NumModNF, dcD_NumModNR, dcD_NumModNX, dcD_NumModNI, dcD_NumModMF, dcD_NumModMR, dcD_NumModMX, dcD_NumModCN, dcD_NumModCS, dcD_NumModNE, _
                dcD_NumModME, dcD_NumModCC, dcD_NumModCK, dcD_NumModNC, dcD_NumModMC, dcD_NumModRA, dcD_NumModRB, dcD_NumModRH, dcD_NumModRT, dcD_NumModRL, _
                dcD_NumModDI, dcD_NumModVO, dcD_NumModIS, dcD_NumModIR, dcD_NumModRN, dcD_NumModStudi As DataColumn
        Private dcE_TotCompPos, dcE_Perc, dcE_Minimo, dcE_Massimo, dcE_CalTotale, dcE_Totale As DataColumn
        Private dcCalcTot, dcMaxComp, dcCompenso, dcComp_A, dcComp_B, dcComp_C, dcComp_D, dcComp_E, dcPagato, dcA_ImpQuoInvioDicCNM As DataColumn
        Private dcSys_NumArc, dcSys_Identity, dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Parameterless constructor that builds the table's own structure through InitClass, then
        ''' sets the five base properties to fixed values that the copying constructor also uses.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_086")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Copying constructor that takes only TableName from the source table and does not call
        ''' InitClass, so the new table starts without the source's columns; the same five base
        ''' properties are set to the same values as in the parameterless constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Binds each column field by name. DataColumnCollection returns Nothing for a name it does
        ''' not hold, so a column missing from the schema leaves bridator field Nothing instead of
        ''' raising an error. Code that reads these fields must handle that case.
        ''' </summary>
        Friend Sub InitVars()
            ' Each lookup is independent, so the order of these lines does not matter. Renaming a
            ' column in the schema requires changing the matching string here as well, or that
            ' field silently stays Nothing.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCodComp = MyBase.Columns("CodComp")
            dcCompUnicoPrec = MyBase.Columns("CompUnicoPrec")
            dcScaricato = MyBase.Columns("Scaricato")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcA_Base = MyBase.Columns("A_Base")
            dcA_Totale = MyBase.Columns("A_Totale")
            dcA_NumTotQuaComp = MyBase.Columns("A_NumTotQuaComp")
            dcA_Tariffa = MyBase.Columns("A_Tariffa")
            dcA_Compenso = MyBase.Columns("A_Compenso")
            dcA_ImpQuoStudi = MyBase.Columns("A_ImpQuoStudi")
            dcA_IresIAcc = MyBase.Columns("A_IresIAcc")
            dcA_IresIIAcc = MyBase.Columns("A_IresIIAcc")
            dcA_IrapIAcc = MyBase.Columns("A_IrapIAcc")
            dcA_IrapIIAcc = MyBase.Columns("A_IrapIIAcc")
            dcA_MaggIresIAcc = MyBase.Columns("A_MaggIresIAcc")
            dcA_MaggIresIIAcc = MyBase.Columns("A_MaggIresIIAcc")
            dcA_AddIresIAcc = MyBase.Columns("A_AddIresIAcc")
            dcA_AddIresIIAcc = MyBase.Columns("A_AddIresIIAcc")
            dcA_EticaIAcc = MyBase.Columns("A_EticaIAcc")
            dcA_EticaIIAcc = MyBase.Columns("A_EticaIIAcc")
            dcA_RedEstIAcc = MyBase.Columns("A_RedEstIAcc")
            dcA_RedEstIIAcc = MyBase.Columns("A_RedEstIIAcc")
            dcA_NumTotQuaCompCNM = MyBase.Columns("A_NumTotQuaCompCNM")
            dcA_TariffaCNM = MyBase.Columns("A_TariffaCNM")
            dcA_CompensoCNM = MyBase.Columns("A_CompensoCNM")
            dcA_ImpQuoCons = MyBase.Columns("A_ImpQuoCons")
            dcA_ImpQuoTrust = MyBase.Columns("A_ImpQuoTrust")
            dcA_ImpQuoTrasp = MyBase.Columns("A_ImpQuoTrasp")
            dcA_ImpQuoInvioDicRed = MyBase.Columns("A_ImpQuoInvioDicRed")
            dcA_ImpQuoInvioDicIrap = MyBase.Columns("A_ImpQuoInvioDicIrap")
            dcB_ReddEuro = MyBase.Columns("B_ReddEuro")
            dcB_Perc = MyBase.Columns("B_Perc")
            dcB_Minimo = MyBase.Columns("B_Minimo")
            dcB_Massimo = MyBase.Columns("B_Massimo")
            dcB_CalTotale = MyBase.Columns("B_CalTotale")
            dcB_Totale = MyBase.Columns("B_Totale")
            dcC_NumRA = MyBase.Columns("C_NumRA")
            dcC_RA = MyBase.Columns("C_RA")
            dcC_NumRB = MyBase.Columns("C_NumRB")
            dcC_RB = MyBase.Columns("C_RB")
            dcC_Totale = MyBase.Columns("C_Totale")
            dcC_NumRH = MyBase.Columns("C_NumRH")
            dcC_RH = MyBase.Columns("C_RH")
            dcC_NumRL = MyBase.Columns("C_NumRL")
            dcC_RL = MyBase.Columns("C_RL")
            dcC_NumRM = MyBase.Columns("C_NumRM")
            dcC_RM = MyBase.Columns("C_RM")
            dcC_NumRO = MyBase.Columns("C_NumRO")
            dcC_RO = MyBase.Columns("C_RO")
            dcC_NumSoci = MyBase.Columns("C_NumSoci")
            dcC_Soci = MyBase.Columns("C_Soci")
            dcC_FraRA = MyBase.Columns("C_FraRA")
            dcC_FraRB = MyBase.Columns("C_FraRB")
            dcC_FraRH = MyBase.Columns("C_FraRH")
            dcC_FraRL = MyBase.Columns("C_FraRL")
            dcC_FraRM = MyBase.Columns("C_FraRM")
            dcC_FraRO = MyBase.Columns("C_FraRO")
            dcC_FraSoci = MyBase.Columns("C_FraSoci")
            dcD_IC = MyBase.Columns("D_IC")
            dcD_RF = MyBase.Columns("D_RF")
            dcD_TR = MyBase.Columns("D_TR")
            dcD_OP = MyBase.Columns("D_OP")
            dcD_RJ = MyBase.Columns("D_RJ")
            dcD_TN = MyBase.Columns("D_TN")
            dcD_GN = MyBase.Columns("D_GN")
            dcD_GC = MyBase.Columns("D_GC")
            dcD_PN = MyBase.Columns("D_PN")
            dcD_CE = MyBase.Columns("D_CE")
            dcD_RI = MyBase.Columns("D_RI")
            dcD_RM = MyBase.Columns("D_RM")
            dcD_RQ = MyBase.Columns("D_RQ")
            dcD_RU = MyBase.Columns("D_RU")
            dcD_RV = MyBase.Columns("D_RV")
            dcD_RK = MyBase.Columns("D_RK")
            dcD_RO = MyBase.Columns("D_RO")
            dcD_RS = MyBase.Columns("D_RS")
            dcD_RZ = MyBase.Columns("D_RZ")
            dcD_FC = MyBase.Columns("D_FC")
            dcD_RX = MyBase.Columns("D_RX")
            dcD_AC = MyBase.Columns("D_AC")
            dcD_NF = MyBase.Columns("D_NF")
            dcD_NR = MyBase.Columns("D_NR")
            dcD_NX = MyBase.Columns("D_NX")
            dcD_NI = MyBase.Columns("D_NI")
            dcD_MF = MyBase.Columns("D_MF")
            dcD_MR = MyBase.Columns("D_MR")
            dcD_MX = MyBase.Columns("D_MX")
            dcD_CN = MyBase.Columns("D_CN")
            dcD_CS = MyBase.Columns("D_CS")
            dcD_NE = MyBase.Columns("D_NE")
            dcD_ME = MyBase.Columns("D_ME")
            dcD_CC = MyBase.Columns("D_CC")
            dcD_CK = MyBase.Columns("D_CK")
            dcD_NC = MyBase.Columns("D_NC")
            dcD_MC = MyBase.Columns("D_MC")
            dcD_RA = MyBase.Columns("D_RA")
            dcD_RB = MyBase.Columns("D_RB")
            dcD_RH = MyBase.Columns("D_RH")
            dcD_RT = MyBase.Columns("D_RT")
            dcD_RL = MyBase.Columns("D_RL")
            dcD_DI = MyBase.Columns("D_DI")
            dcD_VO = MyBase.Columns("D_VO")
            dcD_Totale = MyBase.Columns("D_Totale")
            dcD_IS = MyBase.Columns("D_IS")
            dcD_IR = MyBase.Columns("D_IR")
            dcD_RN = MyBase.Columns("D_RN")
            dcD_Studi = MyBase.Columns("D_Studi")
            dcD_NumModIC = MyBase.Columns("D_NumModIC")
            dcD_NumModRF = MyBase.Columns("D_NumModRF")
            dcD_NumModTR = MyBase.Columns("D_NumModTR")
            dcD_NumModOP = MyBase.Columns("D_NumModOP")
            dcD_NumModRJ = MyBase.Columns("D_NumModRJ")
            dcD_NumModTN = MyBase.Columns("D_NumModTN")
            dcD_NumModGN = MyBase.Columns("D_NumModGN")
            dcD_NumModGC = MyBase.Columns("D_NumModGC")
            dcD_NumModPN = MyBase.Columns("D_NumModPN")
            dcD_NumModCE = MyBase.Columns("D_NumModCE")
            dcD_NumModRI = MyBase.Columns("D_NumModRI")
            dcD_NumModRM = MyBase.Columns("D_NumModRM")
            dcD_NumModRQ = MyBase.Columns("D_NumModRQ")
            dcD_NumModRU = MyBase.Columns("D_NumModRU")
            dcD_NumModRV = MyBase.Columns("D_NumModRV")
            dcD_NumModRK = MyBase.Columns("D_NumModRK")
            dcD_NumModRO = MyBase.Columns("D_NumModRO")
            dcD_NumModRS = MyBase.Columns("D_NumModRS")
            dcD_NumModRZ = MyBase.Columns("D_NumModRZ")
            dcD_NumModFC = MyBase.Columns("D_NumModFC")
            dcD_NumModRX = MyBase.Columns("D_NumModRX")
            dcD_NumModAC = MyBase.Columns("D_NumModAC")
            dcD_NumModNF = MyBase.Columns("D_NumModNF")
            dcD_NumModNR = MyBase.Columns("D_NumModNR")
            dcD_NumModNX = MyBase.Columns("D_NumModNX")
            dcD_NumModNI = MyBase.Columns("D_NumModNI")
            dcD_NumModMF = MyBase.Columns("D_NumModMF")
            dcD_NumModMR = MyBase.Columns("D_NumModMR")
            dcD_NumModMX = MyBase.Columns("D_NumModMX")
            dcD_NumModCN = MyBase.Columns("D_NumModCN")
            dcD_NumModCS = MyBase.Columns("D_NumModCS")
            dcD_NumModNE = MyBase.Columns("D_NumModNE")
            dcD_NumModME = MyBase.Columns("D_NumModME")
            dcD_NumModCC = MyBase.Columns("D_NumModCC")
            dcD_NumModCK = MyBase.Columns("D_NumModCK")
            dcD_NumModNC = MyBase.Columns("D_NumModNC")
            dcD_NumModMC = MyBase.Columns("D_NumModMC")
            dcD_NumModRA = MyBase.Columns("D_NumModRA")
            dcD_NumModRB = MyBase.Columns("D_NumModRB")
            dcD_NumModRH = MyBase.Columns("D_NumModRH")
            dcD_NumModRT = MyBase.Columns("D_NumModRT")
            dcD_NumModRL = MyBase.Columns("D_NumModRL")
            dcD_NumModDI = MyBase.Columns("D_NumModDI")
            dcD_NumModVO = MyBase.Columns("D_NumModVO")
            dcD_NumModIS = MyBase.Columns("D_NumModIS")
            dcD_NumModIR = MyBase.Columns("D_NumModIR")
            dcD_NumModRN = MyBase.Columns("D_NumModRN")
            dcD_NumModStudi = MyBase.Columns("D_NumModStudi")
            dcE_TotCompPos = MyBase.Columns("E_TotCompPos")
            dcE_Perc = MyBase.Columns("E_Perc")
            dcE_Minimo = MyBase.Columns("E_Minimo")
            dcE_Massimo = MyBase.Columns("E_Massimo")
            dcE_CalTotale = MyBase.Columns("E_CalTotale")
            dcE_Totale = MyBase.Columns("E_Totale")
            dcCalcTot = MyBase.Columns("CalcTot")
            dcMaxComp = MyBase.Columns("MaxComp")
            dcCompenso = MyBase.Columns("Compenso")
            dcComp_A = MyBase.Columns("Comp_A")
            dcComp_B = MyBase.Columns("Comp_B")
            dcComp_C = MyBase.Columns("Comp_C")
            dcComp_D = MyBase.Columns("Comp_D")
            dcComp_E = MyBase.Columns("Comp_E")
            dcPagato = MyBase.Columns("Pagato")
            dcA_ImpQuoInvioDicCNM = MyBase.Columns("A_ImpQuoInvioDicCNM")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            ' This is the last field lookup; a column added to the table needs both a new field
            ' declaration above and a new lookup here.
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

    End Class

End Class
