Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_246
    Inherits DataSetBase

    Private dt760_246 As _760_246DataTable


    Public Sub New()
        MyBase.New()

        Call InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If strSchema IsNot Nothing Then
            Dim ds As New DataSet()
            Dim xtr As New XmlTextReader(New System.IO.StringReader(strSchema))
            xtr.XmlResolver = Nothing
            ds.ReadXmlSchema(xtr)
            If Not ds.Tables("760_246") Is Nothing Then
                Tables.Add(New _760_246DataTable(ds.Tables("760_246")))
            End If
            
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            Call InitClass()
        End If

        GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt760_246 = CType(Tables("760_246"), _760_246DataTable)
        If dt760_246 IsNot Nothing Then dt760_246.InitVars()
    End Sub

    Private Sub InitClass()
        DataSetName = "ds760_246"
        EnforceConstraints = True

        dt760_246 = New _760_246DataTable()
        Tables.Add(dt760_246)
    End Sub

    Protected Overrides Function shouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function shouldSerializeRelations() As Boolean
        Return False
    End Function


    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim objtableX As DataTable
        Dim col As IEnumerator

        Try
            col = Me.Tables.GetEnumerator()
            While col.MoveNext
                objtableX = CType(col.Current(), DataTable)
                If objtableX.GetType().Equals(objtype) Then
                    Return CType(objtableX, DataTableBase)
                End If
            End While

        Finally
            If TypeOf col Is IDisposable Then
                CType(col, IDisposable).Dispose()
            End If
        End Try

        Return Nothing
    End Function

    Public ReadOnly Property _760_246() As _760_246DataTable
        Get
            Return dt760_246
        End Get
    End Property

	Public Overrides Function Clone() As DataSet
        Dim cln As ds760_246 = CType(MyBase.Clone, ds760_246)

		cln.InitVars()

		Return cln
	End Function

#Region "Tabella 760_246"
    <DebuggerStepThrough()> Public Class _760_246DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcTR00_StabOrg As DataColumn
        Private dcTR01_Redditi As DataColumn
        Private dcTR01_ReddRic As DataColumn
        Private dcTR01_CodFis As DataColumn
        Private dcTR02_Tipo As DataColumn
        Private dcTR02_ReddRat As DataColumn
        Private dcTR02_ImpRat As DataColumn
        Private dcTR02_Rata As DataColumn
        Private dcTR03_PluCom As DataColumn
        Private dcTR03_PatNet As DataColumn
        Private dcTR03_TipImp As DataColumn
        Private dcTR03_PluAncSos As DataColumn
        Private dcTR03_ImpSos As DataColumn
        Private dcTR03_PluRea As DataColumn
        Private dcTR03_ImpDov As DataColumn
        Private dcTR03_CodFis As DataColumn
        Private dcTR04_CodFis As DataColumn
        Private dcTR04_TipOpe As DataColumn
        Private dcTR04_TipImp As DataColumn
        Private dcTR04_PluSos As DataColumn
        Private dcTR05_CodFis As DataColumn
        Private dcTR05_TipOpe As DataColumn
        Private dcTR05_TipImp As DataColumn
        Private dcTR05_PluSos As DataColumn
        Private dcTR11_CodId As DataColumn
        Private dcTR11_Denom As DataColumn
        Private dcTR11_CodEst As DataColumn
        Private dcTR11_AccPrev As DataColumn
        Private dcTR12_Descr As DataColumn
        Private dcTR12_ValAtt As DataColumn
        Private dcTR12_ValPass As DataColumn
        Private dcTR12_NumMod As DataColumn
        Private dcTR13_Descr As DataColumn
        Private dcTR13_ValAtt As DataColumn
        Private dcTR13_ValPass As DataColumn
        Private dcTR13_NumMod As DataColumn
        Private dcTR14_Descr As DataColumn
        Private dcTR14_ValAtt As DataColumn
        Private dcTR14_ValPass As DataColumn
        Private dcTR14_NumMod As DataColumn
        Private dcTR15_Descr As DataColumn
        Private dcTR15_ValAtt As DataColumn
        Private dcTR15_ValPass As DataColumn
        Private dcTR15_NumMod As DataColumn
        Private dcTR16_Descr As DataColumn
        Private dcTR16_ValAtt As DataColumn
        Private dcTR16_ValPass As DataColumn
        Private dcTR16_NumMod As DataColumn
        Private dcTR17_Descr As DataColumn
        Private dcTR17_ValAtt As DataColumn
        Private dcTR17_ValPass As DataColumn
        Private dcTR17_NumMod As DataColumn
        Private dcTR18_Descr As DataColumn
        Private dcTR18_ValAtt As DataColumn
        Private dcTR18_ValPass As DataColumn
        Private dcTR18_NumMod As DataColumn
        Private dcTR19_Descr As DataColumn
        Private dcTR19_ValAtt As DataColumn
        Private dcTR19_ValPass As DataColumn
        Private dcTR19_NumMod As DataColumn
        Private dcTR20_Descr As DataColumn
        Private dcTR20_ValAtt As DataColumn
        Private dcTR20_ValPass As DataColumn
        Private dcTR20_NumMod As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        Friend Sub New()
            MyBase.New("760_246")

            Call InitClass()

            'Dichiarazione TAG Database
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            'Dichiarazione TAG Database
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcTR00_StabOrg = MyBase.Columns("TR00_StabOrg")
            dcTR01_Redditi = MyBase.Columns("TR01_Redditi")
            dcTR01_ReddRic = MyBase.Columns("TR01_ReddRic")
            dcTR01_CodFis = MyBase.Columns("TR01_CodFis")
            dcTR02_Tipo = MyBase.Columns("TR02_Tipo")
            dcTR02_ReddRat = MyBase.Columns("TR02_ReddRat")
            dcTR02_ImpRat = MyBase.Columns("TR02_ImpRat")
            dcTR02_Rata = MyBase.Columns("TR02_Rata")
            dcTR03_PluCom = MyBase.Columns("TR03_PluCom")
            dcTR03_PatNet = MyBase.Columns("TR03_PatNet")
            dcTR03_TipImp = MyBase.Columns("TR03_TipImp")
            dcTR03_PluAncSos = MyBase.Columns("TR03_PluAncSos")
            dcTR03_ImpSos = MyBase.Columns("TR03_ImpSos")
            dcTR03_PluRea = MyBase.Columns("TR03_PluRea")
            dcTR03_ImpDov = MyBase.Columns("TR03_ImpDov")
            dcTR03_CodFis = MyBase.Columns("TR03_CodFis")
            dcTR04_CodFis = MyBase.Columns("TR04_CodFis")
            dcTR04_TipOpe = MyBase.Columns("TR04_TipOpe")
            dcTR04_TipImp = MyBase.Columns("TR04_TipImp")
            dcTR04_PluSos = MyBase.Columns("TR04_PluSos")
            dcTR05_CodFis = MyBase.Columns("TR05_CodFis")
            dcTR05_TipOpe = MyBase.Columns("TR05_TipOpe")
            dcTR05_TipImp = MyBase.Columns("TR05_TipImp")
            dcTR05_PluSos = MyBase.Columns("TR05_PluSos")
            dcTR11_CodId = MyBase.Columns("TR11_CodId")
            dcTR11_Denom = MyBase.Columns("TR11_Denom")
            dcTR11_CodEst = MyBase.Columns("TR11_CodEst")
            dcTR11_AccPrev = MyBase.Columns("TR11_AccPrev")
            dcTR12_Descr = MyBase.Columns("TR12_Descr")
            dcTR12_ValAtt = MyBase.Columns("TR12_ValAtt")
            dcTR12_ValPass = MyBase.Columns("TR12_ValPass")
            dcTR12_NumMod = MyBase.Columns("TR12_NumMod")
            dcTR13_Descr = MyBase.Columns("TR13_Descr")
            dcTR13_ValAtt = MyBase.Columns("TR13_ValAtt")
            dcTR13_ValPass = MyBase.Columns("TR13_ValPass")
            dcTR13_NumMod = MyBase.Columns("TR13_NumMod")
            dcTR14_Descr = MyBase.Columns("TR14_Descr")
            dcTR14_ValAtt = MyBase.Columns("TR14_ValAtt")
            dcTR14_ValPass = MyBase.Columns("TR14_ValPass")
            dcTR14_NumMod = MyBase.Columns("TR14_NumMod")
            dcTR15_Descr = MyBase.Columns("TR15_Descr")
            dcTR15_ValAtt = MyBase.Columns("TR15_ValAtt")
            dcTR15_ValPass = MyBase.Columns("TR15_ValPass")
            dcTR15_NumMod = MyBase.Columns("TR15_NumMod")
            dcTR16_Descr = MyBase.Columns("TR16_Descr")
            dcTR16_ValAtt = MyBase.Columns("TR16_ValAtt")
            dcTR16_ValPass = MyBase.Columns("TR16_ValPass")
            dcTR16_NumMod = MyBase.Columns("TR16_NumMod")
            dcTR17_Descr = MyBase.Columns("TR17_Descr")
            dcTR17_ValAtt = MyBase.Columns("TR17_ValAtt")
            dcTR17_ValPass = MyBase.Columns("TR17_ValPass")
            dcTR17_NumMod = MyBase.Columns("TR17_NumMod")
            dcTR18_Descr = MyBase.Columns("TR18_Descr")
            dcTR18_ValAtt = MyBase.Columns("TR18_ValAtt")
            dcTR18_ValPass = MyBase.Columns("TR18_ValPass")
            dcTR18_NumMod = MyBase.Columns("TR18_NumMod")
            dcTR19_Descr = MyBase.Columns("TR19_Descr")
            dcTR19_ValAtt = MyBase.Columns("TR19_ValAtt")
            dcTR19_ValPass = MyBase.Columns("TR19_ValPass")
            dcTR19_NumMod = MyBase.Columns("TR19_NumMod")
            dcTR20_Descr = MyBase.Columns("TR20_Descr")
            dcTR20_ValAtt = MyBase.Columns("TR20_ValAtt")
            dcTR20_ValPass = MyBase.Columns("TR20_ValPass")
            dcTR20_NumMod = MyBase.Columns("TR20_NumMod")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
		End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            dcTR00_StabOrg = New DataColumn("TR00_StabOrg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR00_StabOrg.MaxLength = 1
            MyBase.Columns.Add(dcTR00_StabOrg)
            dcTR01_Redditi = New DataColumn("TR01_Redditi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR01_Redditi)
            dcTR01_ReddRic = New DataColumn("TR01_ReddRic", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR01_ReddRic)
            dcTR01_CodFis = New DataColumn("TR01_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR01_CodFis.MaxLength = 11
            MyBase.Columns.Add(dcTR01_CodFis)
            dcTR02_Tipo = New DataColumn("TR02_Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR02_Tipo)
            dcTR02_ReddRat = New DataColumn("TR02_ReddRat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR02_ReddRat)
            dcTR02_ImpRat = New DataColumn("TR02_ImpRat", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR02_ImpRat)
            dcTR02_Rata = New DataColumn("TR02_Rata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR02_Rata)
            dcTR03_PluCom = New DataColumn("TR03_PluCom", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR03_PluCom)
            dcTR03_PatNet = New DataColumn("TR03_PatNet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR03_PatNet)
            dcTR03_TipImp = New DataColumn("TR03_TipImp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR03_TipImp)
            dcTR03_PluAncSos = New DataColumn("TR03_PluAncSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR03_PluAncSos)
            dcTR03_ImpSos = New DataColumn("TR03_ImpSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR03_ImpSos)
            dcTR03_PluRea = New DataColumn("TR03_PluRea", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR03_PluRea)
            dcTR03_ImpDov = New DataColumn("TR03_ImpDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR03_ImpDov)
            dcTR03_CodFis = New DataColumn("TR03_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR03_CodFis.MaxLength = 11
            MyBase.Columns.Add(dcTR03_CodFis)
            dcTR04_CodFis = New DataColumn("TR04_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR04_CodFis.MaxLength = 16
            MyBase.Columns.Add(dcTR04_CodFis)
            dcTR04_TipOpe = New DataColumn("TR04_TipOpe", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR04_TipOpe)
            dcTR04_TipImp = New DataColumn("TR04_TipImp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR04_TipImp)
            dcTR04_PluSos = New DataColumn("TR04_PluSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR04_PluSos)
            dcTR05_CodFis = New DataColumn("TR05_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR05_CodFis.MaxLength = 16
            MyBase.Columns.Add(dcTR05_CodFis)
            dcTR05_TipOpe = New DataColumn("TR05_TipOpe", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR05_TipOpe)
            dcTR05_TipImp = New DataColumn("TR05_TipImp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR05_TipImp)
            dcTR05_PluSos = New DataColumn("TR05_PluSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR05_PluSos)
            dcTR11_CodId = New DataColumn("TR11_CodId", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR11_CodId.MaxLength = 10
            MyBase.Columns.Add(dcTR11_CodId)
            dcTR11_Denom = New DataColumn("TR11_Denom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR11_Denom.MaxLength = 60
            MyBase.Columns.Add(dcTR11_Denom)
            dcTR11_CodEst = New DataColumn("TR11_CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR11_CodEst.MaxLength = 3
            MyBase.Columns.Add(dcTR11_CodEst)
            dcTR11_AccPrev = New DataColumn("TR11_AccPrev", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR11_AccPrev.MaxLength = 1
            MyBase.Columns.Add(dcTR11_AccPrev)
            dcTR12_Descr = New DataColumn("TR12_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR12_Descr.MaxLength = 40
            MyBase.Columns.Add(dcTR12_Descr)
            dcTR12_ValAtt = New DataColumn("TR12_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR12_ValAtt)
            dcTR12_ValPass = New DataColumn("TR12_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR12_ValPass)
            dcTR12_NumMod = New DataColumn("TR12_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR12_NumMod)
            dcTR13_Descr = New DataColumn("TR13_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR13_Descr.MaxLength = 40
            MyBase.Columns.Add(dcTR13_Descr)
            dcTR13_ValAtt = New DataColumn("TR13_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR13_ValAtt)
            dcTR13_ValPass = New DataColumn("TR13_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR13_ValPass)
            dcTR13_NumMod = New DataColumn("TR13_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR13_NumMod)
            dcTR14_Descr = New DataColumn("TR14_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR14_Descr.MaxLength = 40
            MyBase.Columns.Add(dcTR14_Descr)
            dcTR14_ValAtt = New DataColumn("TR14_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR14_ValAtt)
            dcTR14_ValPass = New DataColumn("TR14_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR14_ValPass)
            dcTR14_NumMod = New DataColumn("TR14_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR14_NumMod)
            dcTR15_Descr = New DataColumn("TR15_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR15_Descr.MaxLength = 40
            MyBase.Columns.Add(dcTR15_Descr)
            dcTR15_ValAtt = New DataColumn("TR15_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR15_ValAtt)
            dcTR15_ValPass = New DataColumn("TR15_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR15_ValPass)
            dcTR15_NumMod = New DataColumn("TR15_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR15_NumMod)
            dcTR16_Descr = New DataColumn("TR16_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR16_Descr.MaxLength = 40
            MyBase.Columns.Add(dcTR16_Descr)
            dcTR16_ValAtt = New DataColumn("TR16_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR16_ValAtt)
            dcTR16_ValPass = New DataColumn("TR16_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR16_ValPass)
            dcTR16_NumMod = New DataColumn("TR16_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR16_NumMod)
            dcTR17_Descr = New DataColumn("TR17_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR17_Descr.MaxLength = 40
            MyBase.Columns.Add(dcTR17_Descr)
            dcTR17_ValAtt = New DataColumn("TR17_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR17_ValAtt)
            dcTR17_ValPass = New DataColumn("TR17_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR17_ValPass)
            dcTR17_NumMod = New DataColumn("TR17_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR17_NumMod)
            dcTR18_Descr = New DataColumn("TR18_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR18_Descr.MaxLength = 40
            MyBase.Columns.Add(dcTR18_Descr)
            dcTR18_ValAtt = New DataColumn("TR18_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR18_ValAtt)
            dcTR18_ValPass = New DataColumn("TR18_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR18_ValPass)
            dcTR18_NumMod = New DataColumn("TR18_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR18_NumMod)
            dcTR19_Descr = New DataColumn("TR19_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR19_Descr.MaxLength = 40
            MyBase.Columns.Add(dcTR19_Descr)
            dcTR19_ValAtt = New DataColumn("TR19_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR19_ValAtt)
            dcTR19_ValPass = New DataColumn("TR19_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR19_ValPass)
            dcTR19_NumMod = New DataColumn("TR19_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR19_NumMod)
            dcTR20_Descr = New DataColumn("TR20_Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTR20_Descr.MaxLength = 40
            MyBase.Columns.Add(dcTR20_Descr)
            dcTR20_ValAtt = New DataColumn("TR20_ValAtt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR20_ValAtt)
            dcTR20_ValPass = New DataColumn("TR20_ValPass", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR20_ValPass)
            dcTR20_NumMod = New DataColumn("TR20_NumMod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTR20_NumMod)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)

            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_246", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub       

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return (dcFLAG)
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return (dcChiavePadre)
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return (dcChiaveCustom)
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return (dcChiaveMov)
            End Get
        End Property

        Public ReadOnly Property TR00_StabOrgColumn() As DataColumn
            Get
                Return (dcTR00_StabOrg)
            End Get
        End Property

        Public ReadOnly Property TR01_RedditiColumn() As DataColumn
            Get
                Return (dcTR01_Redditi)
            End Get
        End Property

        Public ReadOnly Property TR01_ReddRicColumn() As DataColumn
            Get
                Return (dcTR01_ReddRic)
            End Get
        End Property

        Public ReadOnly Property TR01_CodFisColumn() As DataColumn
            Get
                Return (dcTR01_CodFis)
            End Get
        End Property

        Public ReadOnly Property TR02_TipoColumn() As DataColumn
            Get
                Return (dcTR02_Tipo)
            End Get
        End Property

        Public ReadOnly Property TR02_ReddRatColumn() As DataColumn
            Get
                Return (dcTR02_ReddRat)
            End Get
        End Property

        Public ReadOnly Property TR02_ImpRatColumn() As DataColumn
            Get
                Return (dcTR02_ImpRat)
            End Get
        End Property

        Public ReadOnly Property TR02_RataColumn() As DataColumn
            Get
                Return (dcTR02_Rata)
            End Get
        End Property

        Public ReadOnly Property TR03_PluComColumn() As DataColumn
            Get
                Return (dcTR03_PluCom)
            End Get
        End Property

        Public ReadOnly Property TR03_PatNetColumn() As DataColumn
            Get
                Return (dcTR03_PatNet)
            End Get
        End Property

        Public ReadOnly Property TR03_TipImpColumn() As DataColumn
            Get
                Return (dcTR03_TipImp)
            End Get
        End Property

        Public ReadOnly Property TR03_PluAncSosColumn() As DataColumn
            Get
                Return (dcTR03_PluAncSos)
            End Get
        End Property

        Public ReadOnly Property TR03_ImpSosColumn() As DataColumn
            Get
                Return (dcTR03_ImpSos)
            End Get
        End Property

        Public ReadOnly Property TR03_PluReaColumn() As DataColumn
            Get
                Return (dcTR03_PluRea)
            End Get
        End Property

        Public ReadOnly Property TR03_ImpDovColumn() As DataColumn
            Get
                Return (dcTR03_ImpDov)
            End Get
        End Property

        Public ReadOnly Property TR03_CodFisColumn() As DataColumn
            Get
                Return (dcTR03_CodFis)
            End Get
        End Property

        Public ReadOnly Property TR04_CodFisColumn() As DataColumn
            Get
                Return (dcTR04_CodFis)
            End Get
        End Property

        Public ReadOnly Property TR04_TipOpeColumn() As DataColumn
            Get
                Return (dcTR04_TipOpe)
            End Get
        End Property

        Public ReadOnly Property TR04_TipImpColumn() As DataColumn
            Get
                Return (dcTR04_TipImp)
            End Get
        End Property

        Public ReadOnly Property TR04_PluSosColumn() As DataColumn
            Get
                Return (dcTR04_PluSos)
            End Get
        End Property

        Public ReadOnly Property TR05_CodFisColumn() As DataColumn
            Get
                Return (dcTR05_CodFis)
            End Get
        End Property

        Public ReadOnly Property TR05_TipOpeColumn() As DataColumn
            Get
                Return (dcTR05_TipOpe)
            End Get
        End Property

        Public ReadOnly Property TR05_TipImpColumn() As DataColumn
            Get
                Return (dcTR05_TipImp)
            End Get
        End Property

        Public ReadOnly Property TR05_PluSosColumn() As DataColumn
            Get
                Return (dcTR05_PluSos)
            End Get
        End Property

        Public ReadOnly Property TR11_CodIdColumn() As DataColumn
            Get
                Return (dcTR11_CodId)
            End Get
        End Property

        Public ReadOnly Property TR11_DenomColumn() As DataColumn
            Get
                Return (dcTR11_Denom)
            End Get
        End Property

        Public ReadOnly Property TR11_CodEstColumn() As DataColumn
            Get
                Return (dcTR11_CodEst)
            End Get
        End Property

        Public ReadOnly Property TR11_AccPrevColumn() As DataColumn
            Get
                Return (dcTR11_AccPrev)
            End Get
        End Property

        Public ReadOnly Property TR12_DescrColumn() As DataColumn
            Get
                Return (dcTR12_Descr)
            End Get
        End Property

        Public ReadOnly Property TR12_ValAttColumn() As DataColumn
            Get
                Return (dcTR12_ValAtt)
            End Get
        End Property

        Public ReadOnly Property TR12_ValPassColumn() As DataColumn
            Get
                Return (dcTR12_ValPass)
            End Get
        End Property

        Public ReadOnly Property TR12_NumModColumn() As DataColumn
            Get
                Return (dcTR12_NumMod)
            End Get
        End Property

        Public ReadOnly Property TR13_DescrColumn() As DataColumn
            Get
                Return (dcTR13_Descr)
            End Get
        End Property

        Public ReadOnly Property TR13_ValAttColumn() As DataColumn
            Get
                Return (dcTR13_ValAtt)
            End Get
        End Property

        Public ReadOnly Property TR13_ValPassColumn() As DataColumn
            Get
                Return (dcTR13_ValPass)
            End Get
        End Property

        Public ReadOnly Property TR13_NumModColumn() As DataColumn
            Get
                Return (dcTR13_NumMod)
            End Get
        End Property

        Public ReadOnly Property TR14_DescrColumn() As DataColumn
            Get
                Return (dcTR14_Descr)
            End Get
        End Property

        Public ReadOnly Property TR14_ValAttColumn() As DataColumn
            Get
                Return (dcTR14_ValAtt)
            End Get
        End Property

        Public ReadOnly Property TR14_ValPassColumn() As DataColumn
            Get
                Return (dcTR14_ValPass)
            End Get
        End Property

        Public ReadOnly Property TR14_NumModColumn() As DataColumn
            Get
                Return (dcTR14_NumMod)
            End Get
        End Property

        Public ReadOnly Property TR15_DescrColumn() As DataColumn
            Get
                Return (dcTR15_Descr)
            End Get
        End Property

        Public ReadOnly Property TR15_ValAttColumn() As DataColumn
            Get
                Return (dcTR15_ValAtt)
            End Get
        End Property

        Public ReadOnly Property TR15_ValPassColumn() As DataColumn
            Get
                Return (dcTR15_ValPass)
            End Get
        End Property

        Public ReadOnly Property TR15_NumModColumn() As DataColumn
            Get
                Return (dcTR15_NumMod)
            End Get
        End Property

        Public ReadOnly Property TR16_DescrColumn() As DataColumn
            Get
                Return (dcTR16_Descr)
            End Get
        End Property

        Public ReadOnly Property TR16_ValAttColumn() As DataColumn
            Get
                Return (dcTR16_ValAtt)
            End Get
        End Property

        Public ReadOnly Property TR16_ValPassColumn() As DataColumn
            Get
                Return (dcTR16_ValPass)
            End Get
        End Property

        Public ReadOnly Property TR16_NumModColumn() As DataColumn
            Get
                Return (dcTR16_NumMod)
            End Get
        End Property

        Public ReadOnly Property TR17_DescrColumn() As DataColumn
            Get
                Return (dcTR17_Descr)
            End Get
        End Property

        Public ReadOnly Property TR17_ValAttColumn() As DataColumn
            Get
                Return (dcTR17_ValAtt)
            End Get
        End Property

        Public ReadOnly Property TR17_ValPassColumn() As DataColumn
            Get
                Return (dcTR17_ValPass)
            End Get
        End Property

        Public ReadOnly Property TR17_NumModColumn() As DataColumn
            Get
                Return (dcTR17_NumMod)
            End Get
        End Property

        Public ReadOnly Property TR18_DescrColumn() As DataColumn
            Get
                Return (dcTR18_Descr)
            End Get
        End Property

        Public ReadOnly Property TR18_ValAttColumn() As DataColumn
            Get
                Return (dcTR18_ValAtt)
            End Get
        End Property

        Public ReadOnly Property TR18_ValPassColumn() As DataColumn
            Get
                Return (dcTR18_ValPass)
            End Get
        End Property

        Public ReadOnly Property TR18_NumModColumn() As DataColumn
            Get
                Return (dcTR18_NumMod)
            End Get
        End Property

        Public ReadOnly Property TR19_DescrColumn() As DataColumn
            Get
                Return (dcTR19_Descr)
            End Get
        End Property

        Public ReadOnly Property TR19_ValAttColumn() As DataColumn
            Get
                Return (dcTR19_ValAtt)
            End Get
        End Property

        Public ReadOnly Property TR19_ValPassColumn() As DataColumn
            Get
                Return (dcTR19_ValPass)
            End Get
        End Property

        Public ReadOnly Property TR19_NumModColumn() As DataColumn
            Get
                Return (dcTR19_NumMod)
            End Get
        End Property

        Public ReadOnly Property TR20_DescrColumn() As DataColumn
            Get
                Return (dcTR20_Descr)
            End Get
        End Property

        Public ReadOnly Property TR20_ValAttColumn() As DataColumn
            Get
                Return (dcTR20_ValAtt)
            End Get
        End Property

        Public ReadOnly Property TR20_ValPassColumn() As DataColumn
            Get
                Return (dcTR20_ValPass)
            End Get
        End Property

        Public ReadOnly Property TR20_NumModColumn() As DataColumn
            Get
                Return (dcTR20_NumMod)
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return (dcSys_Identity)
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return (dcSys_ProcessId)
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return (dcSys_UserNumber)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_246Row
            Get
                Return CType(Me.Rows(index), _760_246Row)
            End Get
        End Property

		Public Overrides Function Clone() As DataTable
            Dim cln As _760_246DataTable = CType(MyBase.Clone, _760_246DataTable)

			cln.InitVars()

			Return cln
		End Function

        Public Function New_760_246Row() As _760_246Row
            Return CType(NewRow,_760_246Row)
        End Function

        Public Sub Remove_760_246Row(row As _760_246Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_246Row(row As _760_246Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_246Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_246Row)
        End Function

        Public Function FindByKey(ChiavePadre As String, ChiaveCustom As String, ChiaveMov As String, Sys_ProcessId As Int32, Sys_UserNumber As Int32) As _760_246Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}),_760_246Row)
        End Function

    End Class

    <DebuggerStepThrough()> Public Class _760_246Row
        Inherits DataRowBase

        Private dt760_246 As _760_246DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            dt760_246 = CType(Me.Table, _760_246DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_246.FLAGColumn), dt760_246.FLAGColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.FLAGColumn), value, dt760_246.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_246.ChiavePadreColumn), dt760_246.ChiavePadreColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.ChiavePadreColumn), value, dt760_246.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_246.ChiaveCustomColumn), dt760_246.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.ChiaveCustomColumn), value, dt760_246.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_246.ChiaveMovColumn), dt760_246.ChiaveMovColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.ChiaveMovColumn), value, dt760_246.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property TR00_StabOrg() As String
            Get
                Return GetFieldString(Me(dt760_246.TR00_StabOrgColumn), dt760_246.TR00_StabOrgColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR00_StabOrgColumn), value, dt760_246.TR00_StabOrgColumn.ColumnName)
            End Set
        End Property

        Public Property TR01_Redditi() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR01_RedditiColumn), _
                                dt760_246.TR01_RedditiColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR01_RedditiColumn), value, dt760_246.TR01_RedditiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR01_Redditi(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR01_RedditiColumn), _
                                dt760_246.TR01_RedditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR01_ReddRic() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR01_ReddRicColumn), _
                                dt760_246.TR01_ReddRicColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR01_ReddRicColumn), value, dt760_246.TR01_ReddRicColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR01_ReddRic(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR01_ReddRicColumn), _
                                dt760_246.TR01_ReddRicColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR01_CodFis() As String
            Get
                Return GetFieldString(Me(dt760_246.TR01_CodFisColumn), dt760_246.TR01_CodFisColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR01_CodFisColumn), value, dt760_246.TR01_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property TR02_Tipo() As int16
            Get
                Return GetFieldShort(Me(dt760_246.TR02_TipoColumn), _
                                dt760_246.TR02_TipoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR02_TipoColumn), value, dt760_246.TR02_TipoColumn.ColumnName)
            End Set
        End Property

        Public Property TR02_ReddRat() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR02_ReddRatColumn), _
                                dt760_246.TR02_ReddRatColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR02_ReddRatColumn), value, dt760_246.TR02_ReddRatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR02_ReddRat(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR02_ReddRatColumn), _
                                dt760_246.TR02_ReddRatColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR02_ImpRat() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR02_ImpRatColumn), _
                                dt760_246.TR02_ImpRatColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR02_ImpRatColumn), value, dt760_246.TR02_ImpRatColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR02_ImpRat(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR02_ImpRatColumn), _
                                dt760_246.TR02_ImpRatColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR02_Rata() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR02_RataColumn), _
                                dt760_246.TR02_RataColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR02_RataColumn), value, dt760_246.TR02_RataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR02_Rata(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR02_RataColumn), _
                                dt760_246.TR02_RataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR03_PluCom() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR03_PluComColumn), _
                                dt760_246.TR03_PluComColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR03_PluComColumn), value, dt760_246.TR03_PluComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR03_PluCom(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR03_PluComColumn), _
                                dt760_246.TR03_PluComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR03_PatNet() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR03_PatNetColumn), _
                                dt760_246.TR03_PatNetColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR03_PatNetColumn), value, dt760_246.TR03_PatNetColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR03_PatNet(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR03_PatNetColumn), _
                                dt760_246.TR03_PatNetColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR03_TipImp() As int16
            Get
                Return GetFieldShort(Me(dt760_246.TR03_TipImpColumn), _
                                dt760_246.TR03_TipImpColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR03_TipImpColumn), value, dt760_246.TR03_TipImpColumn.ColumnName)
            End Set
        End Property

        Public Property TR03_PluAncSos() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR03_PluAncSosColumn), _
                                dt760_246.TR03_PluAncSosColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR03_PluAncSosColumn), value, dt760_246.TR03_PluAncSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR03_PluAncSos(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR03_PluAncSosColumn), _
                                dt760_246.TR03_PluAncSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR03_ImpSos() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR03_ImpSosColumn), _
                                dt760_246.TR03_ImpSosColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR03_ImpSosColumn), value, dt760_246.TR03_ImpSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR03_ImpSos(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR03_ImpSosColumn), _
                                dt760_246.TR03_ImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR03_PluRea() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR03_PluReaColumn), _
                                dt760_246.TR03_PluReaColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR03_PluReaColumn), value, dt760_246.TR03_PluReaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR03_PluRea(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR03_PluReaColumn), _
                                dt760_246.TR03_PluReaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR03_ImpDov() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR03_ImpDovColumn), _
                                dt760_246.TR03_ImpDovColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR03_ImpDovColumn), value, dt760_246.TR03_ImpDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR03_ImpDov(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR03_ImpDovColumn), _
                                dt760_246.TR03_ImpDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR03_CodFis() As String
            Get
                Return GetFieldString(Me(dt760_246.TR03_CodFisColumn), dt760_246.TR03_CodFisColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR03_CodFisColumn), value, dt760_246.TR03_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property TR04_CodFis() As String
            Get
                Return GetFieldString(Me(dt760_246.TR04_CodFisColumn), dt760_246.TR04_CodFisColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR04_CodFisColumn), value, dt760_246.TR04_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property TR04_TipOpe() As int16
            Get
                Return GetFieldShort(Me(dt760_246.TR04_TipOpeColumn), _
                                dt760_246.TR04_TipOpeColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR04_TipOpeColumn), value, dt760_246.TR04_TipOpeColumn.ColumnName)
            End Set
        End Property

        Public Property TR04_TipImp() As int16
            Get
                Return GetFieldShort(Me(dt760_246.TR04_TipImpColumn), _
                                dt760_246.TR04_TipImpColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR04_TipImpColumn), value, dt760_246.TR04_TipImpColumn.ColumnName)
            End Set
        End Property

        Public Property TR04_PluSos() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR04_PluSosColumn), _
                                dt760_246.TR04_PluSosColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR04_PluSosColumn), value, dt760_246.TR04_PluSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR04_PluSos(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR04_PluSosColumn), _
                                dt760_246.TR04_PluSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR05_CodFis() As String
            Get
                Return GetFieldString(Me(dt760_246.TR05_CodFisColumn), dt760_246.TR05_CodFisColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR05_CodFisColumn), value, dt760_246.TR05_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property TR05_TipOpe() As int16
            Get
                Return GetFieldShort(Me(dt760_246.TR05_TipOpeColumn), _
                                dt760_246.TR05_TipOpeColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR05_TipOpeColumn), value, dt760_246.TR05_TipOpeColumn.ColumnName)
            End Set
        End Property

        Public Property TR05_TipImp() As int16
            Get
                Return GetFieldShort(Me(dt760_246.TR05_TipImpColumn), _
                                dt760_246.TR05_TipImpColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR05_TipImpColumn), value, dt760_246.TR05_TipImpColumn.ColumnName)
            End Set
        End Property

        Public Property TR05_PluSos() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR05_PluSosColumn), _
                                dt760_246.TR05_PluSosColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR05_PluSosColumn), value, dt760_246.TR05_PluSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR05_PluSos(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR05_PluSosColumn), _
                                dt760_246.TR05_PluSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR11_CodId() As String
            Get
                Return GetFieldString(Me(dt760_246.TR11_CodIdColumn), dt760_246.TR11_CodIdColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR11_CodIdColumn), value, dt760_246.TR11_CodIdColumn.ColumnName)
            End Set
        End Property

        Public Property TR11_Denom() As String
            Get
                Return GetFieldString(Me(dt760_246.TR11_DenomColumn), dt760_246.TR11_DenomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR11_DenomColumn), value, dt760_246.TR11_DenomColumn.ColumnName)
            End Set
        End Property

        Public Property TR11_CodEst() As String
            Get
                Return GetFieldString(Me(dt760_246.TR11_CodEstColumn), dt760_246.TR11_CodEstColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR11_CodEstColumn), value, dt760_246.TR11_CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property TR11_AccPrev() As String
            Get
                Return GetFieldString(Me(dt760_246.TR11_AccPrevColumn), dt760_246.TR11_AccPrevColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR11_AccPrevColumn), value, dt760_246.TR11_AccPrevColumn.ColumnName)
            End Set
        End Property

        Public Property TR12_Descr() As String
            Get
                Return GetFieldString(Me(dt760_246.TR12_DescrColumn), dt760_246.TR12_DescrColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR12_DescrColumn), value, dt760_246.TR12_DescrColumn.ColumnName)
            End Set
        End Property

        Public Property TR12_ValAtt() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR12_ValAttColumn), _
                                dt760_246.TR12_ValAttColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR12_ValAttColumn), value, dt760_246.TR12_ValAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR12_ValAtt(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR12_ValAttColumn), _
                                dt760_246.TR12_ValAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR12_ValPass() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR12_ValPassColumn), _
                                dt760_246.TR12_ValPassColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR12_ValPassColumn), value, dt760_246.TR12_ValPassColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR12_ValPass(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR12_ValPassColumn), _
                                dt760_246.TR12_ValPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR12_NumMod() As int16
            Get
                Return GetFieldShort(Me(dt760_246.TR12_NumModColumn), _
                                dt760_246.TR12_NumModColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR12_NumModColumn), value, dt760_246.TR12_NumModColumn.ColumnName)
            End Set
        End Property

        Public Property TR13_Descr() As String
            Get
                Return GetFieldString(Me(dt760_246.TR13_DescrColumn), dt760_246.TR13_DescrColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR13_DescrColumn), value, dt760_246.TR13_DescrColumn.ColumnName)
            End Set
        End Property

        Public Property TR13_ValAtt() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR13_ValAttColumn), _
                                dt760_246.TR13_ValAttColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR13_ValAttColumn), value, dt760_246.TR13_ValAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR13_ValAtt(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR13_ValAttColumn), _
                                dt760_246.TR13_ValAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR13_ValPass() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR13_ValPassColumn), _
                                dt760_246.TR13_ValPassColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR13_ValPassColumn), value, dt760_246.TR13_ValPassColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR13_ValPass(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR13_ValPassColumn), _
                                dt760_246.TR13_ValPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR13_NumMod() As int16
            Get
                Return GetFieldShort(Me(dt760_246.TR13_NumModColumn), _
                                dt760_246.TR13_NumModColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR13_NumModColumn), value, dt760_246.TR13_NumModColumn.ColumnName)
            End Set
        End Property

        Public Property TR14_Descr() As String
            Get
                Return GetFieldString(Me(dt760_246.TR14_DescrColumn), dt760_246.TR14_DescrColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR14_DescrColumn), value, dt760_246.TR14_DescrColumn.ColumnName)
            End Set
        End Property

        Public Property TR14_ValAtt() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR14_ValAttColumn), _
                                dt760_246.TR14_ValAttColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR14_ValAttColumn), value, dt760_246.TR14_ValAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR14_ValAtt(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR14_ValAttColumn), _
                                dt760_246.TR14_ValAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR14_ValPass() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR14_ValPassColumn), _
                                dt760_246.TR14_ValPassColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR14_ValPassColumn), value, dt760_246.TR14_ValPassColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR14_ValPass(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR14_ValPassColumn), _
                                dt760_246.TR14_ValPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR14_NumMod() As int16
            Get
                Return GetFieldShort(Me(dt760_246.TR14_NumModColumn), _
                                dt760_246.TR14_NumModColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR14_NumModColumn), value, dt760_246.TR14_NumModColumn.ColumnName)
            End Set
        End Property

        Public Property TR15_Descr() As String
            Get
                Return GetFieldString(Me(dt760_246.TR15_DescrColumn), dt760_246.TR15_DescrColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR15_DescrColumn), value, dt760_246.TR15_DescrColumn.ColumnName)
            End Set
        End Property

        Public Property TR15_ValAtt() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR15_ValAttColumn), _
                                dt760_246.TR15_ValAttColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR15_ValAttColumn), value, dt760_246.TR15_ValAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR15_ValAtt(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR15_ValAttColumn), _
                                dt760_246.TR15_ValAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR15_ValPass() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR15_ValPassColumn), _
                                dt760_246.TR15_ValPassColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR15_ValPassColumn), value, dt760_246.TR15_ValPassColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR15_ValPass(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR15_ValPassColumn), _
                                dt760_246.TR15_ValPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR15_NumMod() As int16
            Get
                Return GetFieldShort(Me(dt760_246.TR15_NumModColumn), _
                                dt760_246.TR15_NumModColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR15_NumModColumn), value, dt760_246.TR15_NumModColumn.ColumnName)
            End Set
        End Property

        Public Property TR16_Descr() As String
            Get
                Return GetFieldString(Me(dt760_246.TR16_DescrColumn), dt760_246.TR16_DescrColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR16_DescrColumn), value, dt760_246.TR16_DescrColumn.ColumnName)
            End Set
        End Property

        Public Property TR16_ValAtt() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR16_ValAttColumn), _
                                dt760_246.TR16_ValAttColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR16_ValAttColumn), value, dt760_246.TR16_ValAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR16_ValAtt(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR16_ValAttColumn), _
                                dt760_246.TR16_ValAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR16_ValPass() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR16_ValPassColumn), _
                                dt760_246.TR16_ValPassColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR16_ValPassColumn), value, dt760_246.TR16_ValPassColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR16_ValPass(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR16_ValPassColumn), _
                                dt760_246.TR16_ValPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR16_NumMod() As int16
            Get
                Return GetFieldShort(Me(dt760_246.TR16_NumModColumn), _
                                dt760_246.TR16_NumModColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR16_NumModColumn), value, dt760_246.TR16_NumModColumn.ColumnName)
            End Set
        End Property

        Public Property TR17_Descr() As String
            Get
                Return GetFieldString(Me(dt760_246.TR17_DescrColumn), dt760_246.TR17_DescrColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR17_DescrColumn), value, dt760_246.TR17_DescrColumn.ColumnName)
            End Set
        End Property

        Public Property TR17_ValAtt() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR17_ValAttColumn), _
                                dt760_246.TR17_ValAttColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR17_ValAttColumn), value, dt760_246.TR17_ValAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR17_ValAtt(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR17_ValAttColumn), _
                                dt760_246.TR17_ValAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR17_ValPass() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR17_ValPassColumn), _
                                dt760_246.TR17_ValPassColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR17_ValPassColumn), value, dt760_246.TR17_ValPassColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR17_ValPass(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR17_ValPassColumn), _
                                dt760_246.TR17_ValPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR17_NumMod() As int16
            Get
                Return GetFieldShort(Me(dt760_246.TR17_NumModColumn), _
                                dt760_246.TR17_NumModColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR17_NumModColumn), value, dt760_246.TR17_NumModColumn.ColumnName)
            End Set
        End Property

        Public Property TR18_Descr() As String
            Get
                Return GetFieldString(Me(dt760_246.TR18_DescrColumn), dt760_246.TR18_DescrColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR18_DescrColumn), value, dt760_246.TR18_DescrColumn.ColumnName)
            End Set
        End Property

        Public Property TR18_ValAtt() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR18_ValAttColumn), _
                                dt760_246.TR18_ValAttColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR18_ValAttColumn), value, dt760_246.TR18_ValAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR18_ValAtt(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR18_ValAttColumn), _
                                dt760_246.TR18_ValAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR18_ValPass() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR18_ValPassColumn), _
                                dt760_246.TR18_ValPassColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR18_ValPassColumn), value, dt760_246.TR18_ValPassColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR18_ValPass(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR18_ValPassColumn), _
                                dt760_246.TR18_ValPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR18_NumMod() As int16
            Get
                Return GetFieldShort(Me(dt760_246.TR18_NumModColumn), _
                                dt760_246.TR18_NumModColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR18_NumModColumn), value, dt760_246.TR18_NumModColumn.ColumnName)
            End Set
        End Property

        Public Property TR19_Descr() As String
            Get
                Return GetFieldString(Me(dt760_246.TR19_DescrColumn), dt760_246.TR19_DescrColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR19_DescrColumn), value, dt760_246.TR19_DescrColumn.ColumnName)
            End Set
        End Property

        Public Property TR19_ValAtt() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR19_ValAttColumn), _
                                dt760_246.TR19_ValAttColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR19_ValAttColumn), value, dt760_246.TR19_ValAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR19_ValAtt(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR19_ValAttColumn), _
                                dt760_246.TR19_ValAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR19_ValPass() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR19_ValPassColumn), _
                                dt760_246.TR19_ValPassColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR19_ValPassColumn), value, dt760_246.TR19_ValPassColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR19_ValPass(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR19_ValPassColumn), _
                                dt760_246.TR19_ValPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR19_NumMod() As int16
            Get
                Return GetFieldShort(Me(dt760_246.TR19_NumModColumn), _
                                dt760_246.TR19_NumModColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR19_NumModColumn), value, dt760_246.TR19_NumModColumn.ColumnName)
            End Set
        End Property

        Public Property TR20_Descr() As String
            Get
                Return GetFieldString(Me(dt760_246.TR20_DescrColumn), dt760_246.TR20_DescrColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR20_DescrColumn), value, dt760_246.TR20_DescrColumn.ColumnName)
            End Set
        End Property

        Public Property TR20_ValAtt() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR20_ValAttColumn), _
                                dt760_246.TR20_ValAttColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR20_ValAttColumn), value, dt760_246.TR20_ValAttColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR20_ValAtt(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR20_ValAttColumn), _
                                dt760_246.TR20_ValAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR20_ValPass() As long
            Get
                Return GetFieldlong(Me(dt760_246.TR20_ValPassColumn), _
                                dt760_246.TR20_ValPassColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_246.TR20_ValPassColumn), value, dt760_246.TR20_ValPassColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TR20_ValPass(bolNegative As Boolean) As long
            Get
                Return GetFieldlong(Me(dt760_246.TR20_ValPassColumn), _
                                dt760_246.TR20_ValPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TR20_NumMod() As int16
            Get
                Return GetFieldShort(Me(dt760_246.TR20_NumModColumn), _
                                dt760_246.TR20_NumModColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.TR20_NumModColumn), value, dt760_246.TR20_NumModColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As int32
            Get
                Return GetFieldInt(Me(dt760_246.Sys_IdentityColumn), _
                                dt760_246.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.Sys_IdentityColumn), value, dt760_246.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As int32
            Get
                Return GetFieldInt(Me(dt760_246.Sys_ProcessIdColumn), _
                                dt760_246.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.Sys_ProcessIdColumn), value, dt760_246.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As int32
            Get
                Return GetFieldInt(Me(dt760_246.Sys_UserNumberColumn), _
                                dt760_246.Sys_UserNumberColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_246.Sys_UserNumberColumn), value, dt760_246.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property


    End Class

#End Region


End Class
