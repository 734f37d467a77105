' Defines a typed DataSet that holds one table named "760_087", whose many columns are reached
' through cached DataColumn fields. A new instance builds that table through InitClass. An
' instance rebuilt from serialization instead reads an XML schema string, adds a typed table shell
' under the same name, merges the schema's columns into it, binds the fields through InitVars at
' both levels, and then lets DataSet restore the remaining serialized data. Clone repeats the
' InitVars binding, so the copy's fields point at its own table and columns. Tables are found
' either by the fixed name or by exact runtime type.
Imports System.Collections
Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel
Imports System.Data
Imports System.ComponentModel.Design
<Serializable(),System.Diagnostics.DebuggerStepThrough()> Partial Public Class ds760_087
    Inherits DataSetBase

#Region "Declare"
    ''' <summary>
    ''' Cached reference to the single typed table, set by InitClass or InitVars. It stays Nothing
    ''' when a deserialized schema had no table with that name, and the _760_087 property then
    ''' returns Nothing too.
    ''' </summary>
    Private dt760_087 As _760_087DataTable
#End Region

#Region "Costruttori"
    Public Sub New()
        MyBase.New()
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor; a missing "XmlSchema" entry in info makes
    ''' SerializationInfo.GetValue throw rather than fall through to the default path.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            Dim schema As System.Xml.XmlReader = New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema))
            ds.ReadXmlSchema(schema)
            ' The typed table must already sit in Tables under the name "760_087" before Merge
            ' runs. Merge then fills it rather than adding a plain DataTable of that name, which
            ' would make the CType in InitVars fail. The shell comes from the one-argument table
            ' constructor, which takes only the name, so it starts without columns.
            If Not (ds.Tables("760_087") Is Nothing) Then
                'Aggiunge la tabella standard a quelle già presenti
                Me.Tables.Add(New _760_087DataTable(ds.Tables("760_087")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, Merge copies into the typed
            ' table every column, constraint and setting from the schema that it lacks.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' The columns exist only after Merge, so binding must follow it; calling InitVars
            ' earlier would leave every column field Nothing.
            Call InitVars()
        Else
            ' Without a stored schema the instance is built exactly as a new one is, with the
            ' default table.
            Call InitClass()
        End If
        ' Restores the serialized contents into the tables prepared above, so it has to come last.
        Call GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the table field by name and, when the table exists, its column fields. It must be
    ''' called again whenever the Tables collection is replaced, as after Merge or Clone. A table of
    ''' that name that is not a _760_087DataTable makes the CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt760_087 = CType(Me.Tables("760_087"), _760_087DataTable)
        If Not dt760_087 Is Nothing Then dt760_087.InitVars()
    End Sub

    ''' <summary>
    ''' Sets up a fresh instance: names the dataset, turns constraint checking on and adds a typed
    ''' table built by its parameterless constructor.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_087"
        EnforceConstraints = True
        dt760_087 = New _760_087DataTable
        Me.Tables.Add(dt760_087)
    End Sub

    ''' <summary>
    ''' Returning False stops DataSet from persisting the Tables collection as a property; the
    ''' tables travel through the schema and data that the deserialization constructor reads back.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables: the Relations collection is not persisted as a property.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares each table's exact runtime type with objtype, so a base type does not match. For
    ''' example, GetType(_760_087DataTable) returns the typed table, while GetType(DataTableBase)
    ''' returns Nothing. The first match wins, and a matching table that does not derive from
    ''' DataTableBase makes the CType throw.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the cached field without looking the table up, so it shows whatever InitVars or
    ''' InitClass last bound.
    ''' </summary>
    Public ReadOnly Property _760_087() As _760_087DataTable
        Get
            Return dt760_087
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        ' The clone's field can still refer to a table set during bridator construction. InitVars
        ' rebinds it to the table that now has this name in the clone.
        Dim cln As ds760_087 = CType(MyBase.Clone(), ds760_087)
        cln.InitVars()
        Return cln
    End Function

#End Region

#Region "Creatore classi DataTable"
    <System.Diagnostics.DebuggerStepThrough()> Partial Public Class _760_087DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references filled only by InitVars; each is Nothing until then or when the named
        ''' column is absent from the table.
        ''' </summary>
        Private dcFLAG, dcDatVar, dcOraVar, dcFlagEdit, dcChiavePadre, dcChiaveCustom As DataColumn
        Private dcCodComp, dcCompUnicoPrec, dcScaricato, dcCalcolo As DataColumn
        Private dcA_Base, dcA_Totale, dcA_NumTotQuaComp, dcA_Tariffa, dcA_Compenso As DataColumn
        Private dcA_ImpQuoStudi, dcA_IresIAcc, dcA_IresIIAcc, dcA_IrapIAcc, dcA_IrapIIAcc As DataColumn
        Private dcA_MaggIresIAcc, dcA_MaggIresIIAcc, dcA_EticaIAcc, dcA_EticaIIAcc, dcA_RedEstIAcc As DataColumn
        Private dcA_RedEstIIAcc, dcA_ImpQuoInvioDicRed, dcA_ImpQuoInvioDicIrap As DataColumn
        Private dcB_ReddEuro, dcB_Perc, dcB_Minimo, dcB_Massimo, dcB_CalTotale, dcB_Totale As DataColumn
        Private dcC_NumRA, dcC_RA, dcC_NumRB, dcC_RB, dcC_Totale As DataColumn
        Private dcC_NumRH, dcC_RH, dcC_NumRL, dcC_RL, dcC_NumRM, dcC_RM, dcC_NumRO, dcC_RO, dcC_NumRW, dcC_RW As DataColumn
        Private dcC_FraRA, dcC_FraRB, dcC_FraRH, dcC_FraRL, dcC_FraRM, dcC_FraRO, dcC_FraRW As DataColumn
        Private dcD_IE, dcD_IK, dcD_RA, dcD_RB, dcD_CE, dcD_TR, dcD_RC, dcD_RD, dcD_RE, dcD_RF, dcD_RG, dcD_RS, dcD_RH, dcD_RI, dcD_RK, dcD_RL, dcD_RM, dcD_PN As DataColumn
        Private dcD_RO, dcD_RQ, dcD_RT, dcD_RU, dcD_RX, dcD_RW, dcD_RZ, dcD_FC, dcD_AC, dcD_DI, dcD_VO As DataColumn
        Private dcD_IS, dcD_IR, dcD_RN, dcD_OP, dcD_Studi, dcD_Totale As DataColumn
        Private dcD_NumModIE, dcD_NumModIK, dcD_NumModRA, dcD_NumModRB, dcD_NumModCE, dcD_NumModTR, dcD_NumModRC, dcD_NumModRD, dcD_NumModRE, dcD_NumModRF, dcD_NumModRG, dcD_NumModRS, dcD_NumModRH, dcD_NumModRI, dcD_NumModRK, dcD_NumModRL, dcD_NumModRM, dcD_NumModPN As DataColumn
        Private dcD_NumModRO, dcD_NumModRQ, dcD_NumModRT, dcD_NumModRU, dcD_NumModRX, dcD_NumModRW, dcD_NumModRZ, dcD_NumModFC, dcD_NumModAC As DataColumn
        Private dcD_NumModIS, dcD_NumModIR, dcD_NumModRN, dcD_NumModDI, dcD_NumModVO, dcD_NumModOP, dcD_NumModStudi As DataColumn
        Private dcE_TotCompPos, dcE_Perc, dcE_Minimo, dcE_Massimo, dcE_CalTotale, dcE_Totale As DataColumn
        Private dcCalcTot, dcMaxComp, dcCompenso As DataColumn
        Private dcComp_A, dcComp_B, dcComp_C, dcComp_D, dcComp_E As DataColumn
        Private dcPagato, dcA_IVAFEIAcc, dcA_IVAFEIIAcc, dcA_IVIEIAcc, dcA_IVIEIIAcc As DataColumn
        Private dcSys_NumArc, dcSys_Identity, dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by InitClass for a new dataset: the name "760_087" must match the name the dataset
        ''' uses in its Tables lookups. The remaining assignments set the database and program
        ''' properties inherited from DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_087")
            Call InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used during deserialization: only the source table's name is taken, and no columns are
        ''' copied or created here. The dataset constructor adds them afterwards through Merge and
        ''' then calls InitVars. The property values match those of the parameterless constructor.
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
        ''' Call this only after the columns exist. A column absent from the table leaves bridator field
        ''' Nothing rather than failing here.
        ''' </summary>
        Friend Sub InitVars()
            ' Lookups by name through DataColumnCollection, which matches names without regard to
            ' case when only one column fits.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCodComp = Me.Columns("CodComp")
            dcCompUnicoPrec = Me.Columns("CompUnicoPrec")
            dcScaricato = Me.Columns("Scaricato")
            dcCalcolo = Me.Columns("Calcolo")
            dcA_Base = Me.Columns("A_Base")
            dcA_Totale = Me.Columns("A_Totale")
            dcA_NumTotQuaComp = Me.Columns("A_NumTotQuaComp")
            dcA_Tariffa = Me.Columns("A_Tariffa")
            dcA_Compenso = Me.Columns("A_Compenso")
            dcA_ImpQuoStudi = Me.Columns("A_ImpQuoStudi")
            dcA_IresIAcc = Me.Columns("A_IresIAcc")
            dcA_IresIIAcc = Me.Columns("A_IresIIAcc")
            dcA_IrapIAcc = Me.Columns("A_IrapIAcc")
            dcA_IrapIIAcc = Me.Columns("A_IrapIIAcc")
            dcA_MaggIresIAcc = Me.Columns("A_MaggIresIAcc")
            dcA_MaggIresIIAcc = Me.Columns("A_MaggIresIIAcc")
            dcA_EticaIAcc = Me.Columns("A_EticaIAcc")
            dcA_EticaIIAcc = Me.Columns("A_EticaIIAcc")
            dcA_RedEstIAcc = Me.Columns("A_RedEstIAcc")
            dcA_RedEstIIAcc = Me.Columns("A_RedEstIIAcc")
            dcA_ImpQuoInvioDicRed = Me.Columns("A_ImpQuoInvioDicRed")
            dcA_ImpQuoInvioDicIrap = Me.Columns("A_ImpQuoInvioDicIrap")
            dcB_ReddEuro = Me.Columns("B_ReddEuro")
            dcB_Perc = Me.Columns("B_Perc")
            dcB_Minimo = Me.Columns("B_Minimo")
            dcB_Massimo = Me.Columns("B_Massimo")
            dcB_CalTotale = Me.Columns("B_CalTotale")
            dcB_Totale = Me.Columns("B_Totale")
            dcC_NumRA = Me.Columns("C_NumRA")
            dcC_RA = Me.Columns("C_RA")
            dcC_NumRB = Me.Columns("C_NumRB")
            dcC_RB = Me.Columns("C_RB")
            dcC_Totale = Me.Columns("C_Totale")
            dcC_NumRH = Me.Columns("C_NumRH")
            dcC_RH = Me.Columns("C_RH")
            dcC_NumRL = Me.Columns("C_NumRL")
            dcC_RL = Me.Columns("C_RL")
            dcC_NumRM = Me.Columns("C_NumRM")
            dcC_RM = Me.Columns("C_RM")
            dcC_NumRO = Me.Columns("C_NumRO")
            dcC_RO = Me.Columns("C_RO")
            dcC_NumRW = Me.Columns("C_NumRW")
            dcC_RW = Me.Columns("C_RW")
            dcC_FraRA = Me.Columns("C_FraRA")
            dcC_FraRB = Me.Columns("C_FraRB")
            dcC_FraRH = Me.Columns("C_FraRH")
            dcC_FraRL = Me.Columns("C_FraRL")
            dcC_FraRM = Me.Columns("C_FraRM")
            dcC_FraRO = Me.Columns("C_FraRO")
            dcC_FraRW = Me.Columns("C_FraRW")
            dcD_IE = Me.Columns("D_IE")
            dcD_IK = Me.Columns("D_IK")
            dcD_RA = Me.Columns("D_RA")
            dcD_RB = Me.Columns("D_RB")
            dcD_CE = Me.Columns("D_CE")
            dcD_TR = Me.Columns("D_TR")
            dcD_RC = Me.Columns("D_RC")
            dcD_RD = Me.Columns("D_RD")
            dcD_RE = Me.Columns("D_RE")
            dcD_RF = Me.Columns("D_RF")
            dcD_RG = Me.Columns("D_RG")
            dcD_RS = Me.Columns("D_RS")
            dcD_RH = Me.Columns("D_RH")
            dcD_RI = Me.Columns("D_RI")
            dcD_RK = Me.Columns("D_RK")
            dcD_RL = Me.Columns("D_RL")
            dcD_RM = Me.Columns("D_RM")
            dcD_PN = Me.Columns("D_PN")
            dcD_RO = Me.Columns("D_RO")
            dcD_RQ = Me.Columns("D_RQ")
            dcD_RT = Me.Columns("D_RT")
            dcD_RU = Me.Columns("D_RU")
            dcD_RX = Me.Columns("D_RX")
            dcD_RW = Me.Columns("D_RW")
            dcD_RZ = Me.Columns("D_RZ")
            dcD_FC = Me.Columns("D_FC")
            dcD_AC = Me.Columns("D_AC")
            dcD_DI = Me.Columns("D_DI")
            dcD_VO = Me.Columns("D_VO")
            dcD_IS = Me.Columns("D_IS")
            dcD_IR = Me.Columns("D_IR")
            dcD_RN = Me.Columns("D_RN")
            dcD_OP = Me.Columns("D_OP")
            dcD_Studi = Me.Columns("D_Studi")
            dcD_Totale = Me.Columns("D_Totale")
            dcD_NumModIE = Me.Columns("D_NumModIE")
            dcD_NumModIK = Me.Columns("D_NumModIK")
            dcD_NumModRA = Me.Columns("D_NumModRA")
            dcD_NumModRB = Me.Columns("D_NumModRB")
            dcD_NumModCE = Me.Columns("D_NumModCE")
            dcD_NumModTR = Me.Columns("D_NumModTR")
            dcD_NumModRC = Me.Columns("D_NumModRC")
            dcD_NumModRD = Me.Columns("D_NumModRD")
            dcD_NumModRE = Me.Columns("D_NumModRE")
            dcD_NumModRF = Me.Columns("D_NumModRF")
            dcD_NumModRG = Me.Columns("D_NumModRG")
            dcD_NumModRS = Me.Columns("D_NumModRS")
            dcD_NumModRH = Me.Columns("D_NumModRH")
            dcD_NumModRI = Me.Columns("D_NumModRI")
            dcD_NumModRK = Me.Columns("D_NumModRK")
            dcD_NumModRL = Me.Columns("D_NumModRL")
            dcD_NumModRM = Me.Columns("D_NumModRM")
            dcD_NumModPN = Me.Columns("D_NumModPN")
            dcD_NumModRO = Me.Columns("D_NumModRO")
            dcD_NumModRQ = Me.Columns("D_NumModRQ")
            dcD_NumModRT = Me.Columns("D_NumModRT")
            dcD_NumModRU = Me.Columns("D_NumModRU")
            dcD_NumModRX = Me.Columns("D_NumModRX")
            dcD_NumModRW = Me.Columns("D_NumModRW")
            dcD_NumModRZ = Me.Columns("D_NumModRZ")
            dcD_NumModFC = Me.Columns("D_NumModFC")
            dcD_NumModAC = Me.Columns("D_NumModAC")
            dcD_NumModIS = Me.Columns("D_NumModIS")
            dcD_NumModIR = Me.Columns("D_NumModIR")
            dcD_NumModRN = Me.Columns("D_NumModRN")
            dcD_NumModDI = Me.Columns("D_NumModDI")
            dcD_NumModVO = Me.Columns("D_NumModVO")
            dcD_NumModOP = Me.Columns("D_NumModOP")
            dcD_NumModStudi = Me.Columns("D_NumModStudi")
            dcE_TotCompPos = Me.Columns("E_TotCompPos")
            dcE_Perc = Me.Columns("E_Perc")
            dcE_Minimo = Me.Columns("E_Minimo")
            dcE_Massimo = Me.Columns("E_Massimo")
            dcE_CalTotale = Me.Columns("E_CalTotale")
            dcE_Totale = Me.Columns("E_Totale")
            dcCalcTot = Me.Columns("CalcTot")
            dcMaxComp = Me.Columns("MaxComp")
            dcCompenso = Me.Columns("Compenso")
            dcComp_A = Me.Columns("Comp_A")
            dcComp_B = Me.Columns("Comp_B")
            dcComp_C = Me.Columns("Comp_C")
            dcComp_D = Me.Columns("Comp_D")
            dcComp_E = Me.Columns("Comp_E")
            dcPagato = Me.Columns("Pagato")
            dcA_IVAFEIAcc = Me.Columns("A_IVAFEIAcc")
            dcA_IVAFEIIAcc = Me.Columns("A_IVAFEIIAcc")
            dcA_IVIEIAcc = Me.Columns("A_IVIEIAcc")
            dcA_IVIEIIAcc = Me.Columns("A_IVIEIIAcc")
            ' The last three fields are bound like the rest; any code that reads them must allow
            ' for Nothing when the table was built from a schema lacking these columns.
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

    End Class

#End Region

End Class
