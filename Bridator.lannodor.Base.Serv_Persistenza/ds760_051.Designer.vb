Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_051
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt760_051 As _760_051DataTable

#Region "Costruttore"

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            If (Not (ds.Tables("760_051")) Is Nothing) Then
                Me.Tables.Add(New _760_051DataTable(ds.Tables("760_051")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()

        dt760_051 = CType(Me.Tables("760_051"), _760_051DataTable)
        If (Not dt760_051 Is Nothing) Then
            dt760_051.InitVars()
        End If

    End Sub

    Private Sub InitClass()
        MyBase.DataSetName = "ds760_051"
        MyBase.EnforceConstraints = True

        dt760_051 = New _760_051DataTable
        MyBase.Tables.Add(dt760_051)
    End Sub

#End Region


    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        For Each dt As DataTable In Me.Tables
            If dt.GetType.Equals(objtype) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next

        Return Nothing
    End Function

    Public ReadOnly Property _760_051() As _760_051DataTable
        Get
            Return dt760_051
        End Get
    End Property



#Region "Clonazione"
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_051 = CType(MyBase.Clone, ds760_051)
        cln.InitVars()
        Return cln
    End Function
#End Region

#Region "Schema"

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <DebuggerStepThrough()> _
    Public Class _760_051DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodEst As DataColumn
        Private dcRipAutomatico As DataColumn
        Private dcCalcolo As DataColumn
        Private dcArt168Ter As DataColumn
        Private dcCasiPar As DataColumn
        Private dcCE12_EccImpNazc1 As DataColumn
        Private dcCE12_EccImpNazc2 As DataColumn
        Private dcCE12_EccImpNazc3 As DataColumn
        Private dcCE12_EccImpNazc4 As DataColumn
        Private dcCE12_EccImpNazc5 As DataColumn
        Private dcCE13_EccImpEstc1 As DataColumn
        Private dcCE13_EccImpEstc2 As DataColumn
        Private dcCE13_EccImpEstc3 As DataColumn
        Private dcCE13_EccImpEstc4 As DataColumn
        Private dcCE13_EccImpEstc5 As DataColumn
        Private dcCE14_ImpNazResc2 As DataColumn
        Private dcCE14_ImpNazResc3 As DataColumn
        Private dcCE14_ImpNazResc4 As DataColumn
        Private dcCE14_ImpNazResc5 As DataColumn
        Private dcCE15_ImpEstResc2 As DataColumn
        Private dcCE15_ImpEstResc3 As DataColumn
        Private dcCE15_ImpEstResc4 As DataColumn
        Private dcCE15_ImpEstResc5 As DataColumn
        Private dcCE12_EccImpNazc6 As DataColumn
        Private dcCE12_EccImpNazc7 As DataColumn
        Private dcCE12_EccImpNazc8 As DataColumn
        Private dcCE12_EccImpNazc9 As DataColumn
        Private dcCE13_EccImpEstc6 As DataColumn
        Private dcCE13_EccImpEstc7 As DataColumn
        Private dcCE13_EccImpEstc8 As DataColumn
        Private dcCE13_EccImpEstc9 As DataColumn
        Private dcCE14_ImpNazResc6 As DataColumn
        Private dcCE14_ImpNazResc7 As DataColumn
        Private dcCE14_ImpNazResc8 As DataColumn
        Private dcCE14_ImpNazResc9 As DataColumn
        Private dcCE15_ImpEstResc6 As DataColumn
        Private dcCE15_ImpEstResc7 As DataColumn
        Private dcCE15_ImpEstResc8 As DataColumn
        Private dcCE15_ImpEstResc9 As DataColumn
        Private dcCE16_TotNaz As DataColumn
        Private dcCE16_TotEst As DataColumn
        Private dcCE16_Cred As DataColumn
        Private dcCE16_Flag As DataColumn
        Private dcCE16_ValRif As DataColumn
        Private dcCE16_QuoBranch As DataColumn
        Private dcEccImpNaz_IIB As DataColumn
        Private dcEccImpEst_IIB As DataColumn
        Private dcCE12_EccImpNazc_Acc As DataColumn
        Private dcCE13_EccImpEstc_Acc As DataColumn
        Private dcCE14_ImpNazResc_Acc As DataColumn
        Private dcCE15_ImpEstResc_Acc As DataColumn
        Private dcCE16_TotNaz_Acc As DataColumn
        Private dcCE16_TotEst_Acc As DataColumn
        Private dcCE16_Cred_Acc As DataColumn
        Private dcCE16_Flag_Acc As DataColumn
        Private dcCE16_ValRif_Acc As DataColumn
        Private dcCE16_QuoBranch_Acc As DataColumn
        Private dcEccImpNaz_IIB_Acc As DataColumn
        Private dcEccImpEst_IIB_Acc As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        Friend Sub New()
            MyBase.New("760_051")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub InitVars()

            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCodEst = MyBase.Columns("CodEst")
            dcRipAutomatico = MyBase.Columns("RipAutomatico")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcArt168Ter = MyBase.Columns("Art168Ter")
            dcCasiPar = MyBase.Columns("CasiPar")
            dcCE12_EccImpNazc1 = MyBase.Columns("CE12_EccImpNazc1")
            dcCE12_EccImpNazc2 = MyBase.Columns("CE12_EccImpNazc2")
            dcCE12_EccImpNazc3 = MyBase.Columns("CE12_EccImpNazc3")
            dcCE12_EccImpNazc4 = MyBase.Columns("CE12_EccImpNazc4")
            dcCE12_EccImpNazc5 = MyBase.Columns("CE12_EccImpNazc5")
            dcCE13_EccImpEstc1 = MyBase.Columns("CE13_EccImpEstc1")
            dcCE13_EccImpEstc2 = MyBase.Columns("CE13_EccImpEstc2")
            dcCE13_EccImpEstc3 = MyBase.Columns("CE13_EccImpEstc3")
            dcCE13_EccImpEstc4 = MyBase.Columns("CE13_EccImpEstc4")
            dcCE13_EccImpEstc5 = MyBase.Columns("CE13_EccImpEstc5")
            dcCE14_ImpNazResc2 = MyBase.Columns("CE14_ImpNazResc2")
            dcCE14_ImpNazResc3 = MyBase.Columns("CE14_ImpNazResc3")
            dcCE14_ImpNazResc4 = MyBase.Columns("CE14_ImpNazResc4")
            dcCE14_ImpNazResc5 = MyBase.Columns("CE14_ImpNazResc5")
            dcCE15_ImpEstResc2 = MyBase.Columns("CE15_ImpEstResc2")
            dcCE15_ImpEstResc3 = MyBase.Columns("CE15_ImpEstResc3")
            dcCE15_ImpEstResc4 = MyBase.Columns("CE15_ImpEstResc4")
            dcCE15_ImpEstResc5 = MyBase.Columns("CE15_ImpEstResc5")
            dcCE12_EccImpNazc6 = MyBase.Columns("CE12_EccImpNazc6")
            dcCE12_EccImpNazc7 = MyBase.Columns("CE12_EccImpNazc7")
            dcCE12_EccImpNazc8 = MyBase.Columns("CE12_EccImpNazc8")
            dcCE12_EccImpNazc9 = MyBase.Columns("CE12_EccImpNazc9")
            dcCE13_EccImpEstc6 = MyBase.Columns("CE13_EccImpEstc6")
            dcCE13_EccImpEstc7 = MyBase.Columns("CE13_EccImpEstc7")
            dcCE13_EccImpEstc8 = MyBase.Columns("CE13_EccImpEstc8")
            dcCE13_EccImpEstc9 = MyBase.Columns("CE13_EccImpEstc9")
            dcCE14_ImpNazResc6 = MyBase.Columns("CE14_ImpNazResc6")
            dcCE14_ImpNazResc7 = MyBase.Columns("CE14_ImpNazResc7")
            dcCE14_ImpNazResc8 = MyBase.Columns("CE14_ImpNazResc8")
            dcCE14_ImpNazResc9 = MyBase.Columns("CE14_ImpNazResc9")
            dcCE15_ImpEstResc6 = MyBase.Columns("CE15_ImpEstResc6")
            dcCE15_ImpEstResc7 = MyBase.Columns("CE15_ImpEstResc7")
            dcCE15_ImpEstResc8 = MyBase.Columns("CE15_ImpEstResc8")
            dcCE15_ImpEstResc9 = MyBase.Columns("CE15_ImpEstResc9")
            dcCE16_TotNaz = MyBase.Columns("CE16_TotNaz")
            dcCE16_TotEst = MyBase.Columns("CE16_TotEst")
            dcCE16_Cred = MyBase.Columns("CE16_Cred")
            dcCE16_Flag = MyBase.Columns("CE16_Flag")
            dcCE16_ValRif = MyBase.Columns("CE16_ValRif")
            dcCE16_QuoBranch = MyBase.Columns("CE16_QuoBranch")
            dcEccImpNaz_IIB = MyBase.Columns("EccImpNaz_IIB")
            dcEccImpEst_IIB = MyBase.Columns("EccImpEst_IIB")
            dcCE12_EccImpNazc_Acc = MyBase.Columns("CE12_EccImpNazc_Acc")
            dcCE13_EccImpEstc_Acc = MyBase.Columns("CE13_EccImpEstc_Acc")
            dcCE14_ImpNazResc_Acc = MyBase.Columns("CE14_ImpNazResc_Acc")
            dcCE15_ImpEstResc_Acc = MyBase.Columns("CE15_ImpEstResc_Acc")
            dcCE16_TotNaz_Acc = MyBase.Columns("CE16_TotNaz_Acc")
            dcCE16_TotEst_Acc = MyBase.Columns("CE16_TotEst_Acc")
            dcCE16_Cred_Acc = MyBase.Columns("CE16_Cred_Acc")
            dcCE16_Flag_Acc = MyBase.Columns("CE16_Flag_Acc")
            dcCE16_ValRif_Acc = MyBase.Columns("CE16_ValRif_Acc")
            dcCE16_QuoBranch_Acc = MyBase.Columns("CE16_QuoBranch_Acc")
            dcEccImpNaz_IIB_Acc = MyBase.Columns("EccImpNaz_IIB_Acc")
            dcEccImpEst_IIB_Acc = MyBase.Columns("EccImpEst_IIB_Acc")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3
            dcCodEst.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodEst)

            dcRipAutomatico = New DataColumn("RipAutomatico", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRipAutomatico.MaxLength = 1
            dcRipAutomatico.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcRipAutomatico)

            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)

            dcArt168Ter = New DataColumn("Art168Ter", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcArt168Ter.MaxLength = 1
            MyBase.Columns.Add(dcArt168Ter)

            dcCasiPar = New DataColumn("CasiPar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCasiPar.MaxLength = 1
            MyBase.Columns.Add(dcCasiPar)

            dcCE12_EccImpNazc1 = New DataColumn("CE12_EccImpNazc1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE12_EccImpNazc1)

            dcCE12_EccImpNazc2 = New DataColumn("CE12_EccImpNazc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE12_EccImpNazc2)

            dcCE12_EccImpNazc3 = New DataColumn("CE12_EccImpNazc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE12_EccImpNazc3)

            dcCE12_EccImpNazc4 = New DataColumn("CE12_EccImpNazc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE12_EccImpNazc4)

            dcCE12_EccImpNazc5 = New DataColumn("CE12_EccImpNazc5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE12_EccImpNazc5)

            dcCE13_EccImpEstc1 = New DataColumn("CE13_EccImpEstc1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE13_EccImpEstc1)

            dcCE13_EccImpEstc2 = New DataColumn("CE13_EccImpEstc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE13_EccImpEstc2)

            dcCE13_EccImpEstc3 = New DataColumn("CE13_EccImpEstc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE13_EccImpEstc3)

            dcCE13_EccImpEstc4 = New DataColumn("CE13_EccImpEstc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE13_EccImpEstc4)

            dcCE13_EccImpEstc5 = New DataColumn("CE13_EccImpEstc5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE13_EccImpEstc5)

            dcCE14_ImpNazResc2 = New DataColumn("CE14_ImpNazResc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE14_ImpNazResc2)

            dcCE14_ImpNazResc3 = New DataColumn("CE14_ImpNazResc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE14_ImpNazResc3)

            dcCE14_ImpNazResc4 = New DataColumn("CE14_ImpNazResc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE14_ImpNazResc4)

            dcCE14_ImpNazResc5 = New DataColumn("CE14_ImpNazResc5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE14_ImpNazResc5)

            dcCE15_ImpEstResc2 = New DataColumn("CE15_ImpEstResc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE15_ImpEstResc2)

            dcCE15_ImpEstResc3 = New DataColumn("CE15_ImpEstResc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE15_ImpEstResc3)

            dcCE15_ImpEstResc4 = New DataColumn("CE15_ImpEstResc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE15_ImpEstResc4)

            dcCE15_ImpEstResc5 = New DataColumn("CE15_ImpEstResc5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE15_ImpEstResc5)

            dcCE12_EccImpNazc6 = New DataColumn("CE12_EccImpNazc6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE12_EccImpNazc6)

            dcCE12_EccImpNazc7 = New DataColumn("CE12_EccImpNazc7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE12_EccImpNazc7)

            dcCE12_EccImpNazc8 = New DataColumn("CE12_EccImpNazc8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE12_EccImpNazc8)

            dcCE12_EccImpNazc9 = New DataColumn("CE12_EccImpNazc9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE12_EccImpNazc9)

            dcCE13_EccImpEstc6 = New DataColumn("CE13_EccImpEstc6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE13_EccImpEstc6)

            dcCE13_EccImpEstc7 = New DataColumn("CE13_EccImpEstc7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE13_EccImpEstc7)

            dcCE13_EccImpEstc8 = New DataColumn("CE13_EccImpEstc8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE13_EccImpEstc8)

            dcCE13_EccImpEstc9 = New DataColumn("CE13_EccImpEstc9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE13_EccImpEstc9)

            dcCE14_ImpNazResc6 = New DataColumn("CE14_ImpNazResc6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE14_ImpNazResc6)

            dcCE14_ImpNazResc7 = New DataColumn("CE14_ImpNazResc7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE14_ImpNazResc7)

            dcCE14_ImpNazResc8 = New DataColumn("CE14_ImpNazResc8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE14_ImpNazResc8)

            dcCE14_ImpNazResc9 = New DataColumn("CE14_ImpNazResc9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE14_ImpNazResc9)

            dcCE15_ImpEstResc6 = New DataColumn("CE15_ImpEstResc6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE15_ImpEstResc6)

            dcCE15_ImpEstResc7 = New DataColumn("CE15_ImpEstResc7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE15_ImpEstResc7)

            dcCE15_ImpEstResc8 = New DataColumn("CE15_ImpEstResc8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE15_ImpEstResc8)

            dcCE15_ImpEstResc9 = New DataColumn("CE15_ImpEstResc9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE15_ImpEstResc9)

            dcCE16_TotNaz = New DataColumn("CE16_TotNaz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE16_TotNaz)

            dcCE16_TotEst = New DataColumn("CE16_TotEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE16_TotEst)

            dcCE16_Cred = New DataColumn("CE16_Cred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE16_Cred)

            dcCE16_Flag = New DataColumn("CE16_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE16_Flag)

            dcCE16_ValRif = New DataColumn("CE16_ValRif", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE16_ValRif)

            dcCE16_QuoBranch = New DataColumn("CE16_QuoBranch", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE16_QuoBranch)

            dcEccImpNaz_IIB = New DataColumn("EccImpNaz_IIB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEccImpNaz_IIB)

            dcEccImpEst_IIB = New DataColumn("EccImpEst_IIB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEccImpEst_IIB)

            dcCE12_EccImpNazc_Acc = New DataColumn("CE12_EccImpNazc_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE12_EccImpNazc_Acc)

            dcCE13_EccImpEstc_Acc = New DataColumn("CE13_EccImpEstc_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE13_EccImpEstc_Acc)

            dcCE14_ImpNazResc_Acc = New DataColumn("CE14_ImpNazResc_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE14_ImpNazResc_Acc)

            dcCE15_ImpEstResc_Acc = New DataColumn("CE15_ImpEstResc_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE15_ImpEstResc_Acc)

            dcCE16_TotNaz_Acc = New DataColumn("CE16_TotNaz_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE16_TotNaz_Acc)

            dcCE16_TotEst_Acc = New DataColumn("CE16_TotEst_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE16_TotEst_Acc)

            dcCE16_Cred_Acc = New DataColumn("CE16_Cred_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE16_Cred_Acc)

            dcCE16_Flag_Acc = New DataColumn("CE16_Flag_Acc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE16_Flag_Acc)

            dcCE16_ValRif_Acc = New DataColumn("CE16_ValRif_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE16_ValRif_Acc)

            dcCE16_QuoBranch_Acc = New DataColumn("CE16_QuoBranch_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCE16_QuoBranch_Acc)

            dcEccImpNaz_IIB_Acc = New DataColumn("EccImpNaz_IIB_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEccImpNaz_IIB_Acc)

            dcEccImpEst_IIB_Acc = New DataColumn("EccImpEst_IIB_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEccImpEst_IIB_Acc)

            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)


            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_051", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub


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


        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return dcCodEst
            End Get
        End Property

        Public ReadOnly Property RipAutomaticoColumn() As DataColumn
            Get
                Return dcRipAutomatico
            End Get
        End Property


        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property Art168TerColumn() As DataColumn
            Get
                Return dcArt168Ter
            End Get
        End Property

        Public ReadOnly Property CasiParColumn() As DataColumn
            Get
                Return dcCasiPar
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc1Column() As DataColumn
            Get
                Return dcCE12_EccImpNazc1
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc2Column() As DataColumn
            Get
                Return dcCE12_EccImpNazc2
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc3Column() As DataColumn
            Get
                Return dcCE12_EccImpNazc3
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc4Column() As DataColumn
            Get
                Return dcCE12_EccImpNazc4
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc5Column() As DataColumn
            Get
                Return dcCE12_EccImpNazc5
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc1Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc1
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc2Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc2
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc3Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc3
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc4Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc4
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc5Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc5
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc2Column() As DataColumn
            Get
                Return dcCE14_ImpNazResc2
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc3Column() As DataColumn
            Get
                Return dcCE14_ImpNazResc3
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc4Column() As DataColumn
            Get
                Return dcCE14_ImpNazResc4
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc5Column() As DataColumn
            Get
                Return dcCE14_ImpNazResc5
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc2Column() As DataColumn
            Get
                Return dcCE15_ImpEstResc2
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc3Column() As DataColumn
            Get
                Return dcCE15_ImpEstResc3
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc4Column() As DataColumn
            Get
                Return dcCE15_ImpEstResc4
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc5Column() As DataColumn
            Get
                Return dcCE15_ImpEstResc5
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc6Column() As DataColumn
            Get
                Return dcCE12_EccImpNazc6
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc7Column() As DataColumn
            Get
                Return dcCE12_EccImpNazc7
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc8Column() As DataColumn
            Get
                Return dcCE12_EccImpNazc8
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc9Column() As DataColumn
            Get
                Return dcCE12_EccImpNazc9
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc6Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc6
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc7Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc7
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc8Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc8
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc9Column() As DataColumn
            Get
                Return dcCE13_EccImpEstc9
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc6Column() As DataColumn
            Get
                Return dcCE14_ImpNazResc6
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc7Column() As DataColumn
            Get
                Return dcCE14_ImpNazResc7
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc8Column() As DataColumn
            Get
                Return dcCE14_ImpNazResc8
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc9Column() As DataColumn
            Get
                Return dcCE14_ImpNazResc9
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc6Column() As DataColumn
            Get
                Return dcCE15_ImpEstResc6
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc7Column() As DataColumn
            Get
                Return dcCE15_ImpEstResc7
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc8Column() As DataColumn
            Get
                Return dcCE15_ImpEstResc8
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc9Column() As DataColumn
            Get
                Return dcCE15_ImpEstResc9
            End Get
        End Property

        Public ReadOnly Property CE16_TotNazColumn() As DataColumn
            Get
                Return dcCE16_TotNaz
            End Get
        End Property

        Public ReadOnly Property CE16_TotEstColumn() As DataColumn
            Get
                Return dcCE16_TotEst
            End Get
        End Property

        Public ReadOnly Property CE16_CredColumn() As DataColumn
            Get
                Return dcCE16_Cred
            End Get
        End Property

        Public ReadOnly Property CE16_FlagColumn() As DataColumn
            Get
                Return dcCE16_Flag
            End Get
        End Property

        Public ReadOnly Property CE16_ValRifColumn() As DataColumn
            Get
                Return dcCE16_ValRif
            End Get
        End Property

        Public ReadOnly Property CE16_QuoBranchColumn() As DataColumn
            Get
                Return dcCE16_QuoBranch
            End Get
        End Property

        Public ReadOnly Property EccImpNaz_IIBColumn() As DataColumn
            Get
                Return dcEccImpNaz_IIB
            End Get
        End Property

        Public ReadOnly Property EccImpEst_IIBColumn() As DataColumn
            Get
                Return dcEccImpEst_IIB
            End Get
        End Property

        Public ReadOnly Property CE12_EccImpNazc_AccColumn() As DataColumn
            Get
                Return dcCE12_EccImpNazc_Acc
            End Get
        End Property

        Public ReadOnly Property CE13_EccImpEstc_AccColumn() As DataColumn
            Get
                Return dcCE13_EccImpEstc_Acc
            End Get
        End Property

        Public ReadOnly Property CE14_ImpNazResc_AccColumn() As DataColumn
            Get
                Return dcCE14_ImpNazResc_Acc
            End Get
        End Property

        Public ReadOnly Property CE15_ImpEstResc_AccColumn() As DataColumn
            Get
                Return dcCE15_ImpEstResc_Acc
            End Get
        End Property

        Public ReadOnly Property CE16_TotNaz_AccColumn() As DataColumn
            Get
                Return dcCE16_TotNaz_Acc
            End Get
        End Property

        Public ReadOnly Property CE16_TotEst_AccColumn() As DataColumn
            Get
                Return dcCE16_TotEst_Acc
            End Get
        End Property

        Public ReadOnly Property CE16_Cred_AccColumn() As DataColumn
            Get
                Return dcCE16_Cred_Acc
            End Get
        End Property

        Public ReadOnly Property CE16_Flag_AccColumn() As DataColumn
            Get
                Return dcCE16_Flag_Acc
            End Get
        End Property

        Public ReadOnly Property CE16_ValRif_AccColumn() As DataColumn
            Get
                Return dcCE16_ValRif_Acc
            End Get
        End Property

        Public ReadOnly Property CE16_QuoBranch_AccColumn() As DataColumn
            Get
                Return dcCE16_QuoBranch_Acc
            End Get
        End Property

        Public ReadOnly Property EccImpNaz_IIB_AccColumn() As DataColumn
            Get
                Return dcEccImpNaz_IIB_Acc
            End Get
        End Property

        Public ReadOnly Property EccImpEst_IIB_AccColumn() As DataColumn
            Get
                Return dcEccImpEst_IIB_Acc
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property


        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_051Row
            Get
                Return CType(MyBase.Rows(index), _760_051Row)
            End Get
        End Property

#Region "Clonazione"
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_051DataTable = CType(MyBase.Clone, _760_051DataTable)
            cln.InitVars()
            Return cln
        End Function
#End Region

        Public Function New_760_051Row() As _760_051Row
            Return CType(MyBase.NewRow, _760_051Row)
        End Function

        Public Sub Remove_760_051Row(ByVal row As _760_051Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_760_051Row(ByVal row As _760_051Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_051Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_051Row)
        End Function

        Public Overloads Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_051Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_051Row)
        End Function

    End Class


    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <DebuggerStepThrough()> _
    Public Class _760_051Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_051 As _760_051DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_051 = CType(MyBase.Table, _760_051DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_051.FLAGColumn), dt760_051.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_051.FLAGColumn), Value, dt760_051.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_051.DatVarColumn), dt760_051.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_051.DatVarColumn), Value, dt760_051.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_051.OraVarColumn), dt760_051.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_051.OraVarColumn), Value, dt760_051.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_051.FlagEditColumn), dt760_051.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_051.FlagEditColumn), Value, dt760_051.FlagEditColumn.ColumnName)
            End Set
        End Property


        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_051.ChiavePadreDicColumn), dt760_051.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_051.ChiavePadreDicColumn), Value, dt760_051.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_051.ChiavePadreCustomColumn), dt760_051.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_051.ChiavePadreCustomColumn), Value, dt760_051.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_051.ChiaveCustomColumn), dt760_051.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_051.ChiaveCustomColumn), Value, dt760_051.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodEst() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_051.CodEstColumn), dt760_051.CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_051.CodEstColumn), Value, dt760_051.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property RipAutomatico() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_051.RipAutomaticoColumn), dt760_051.RipAutomaticoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_051.RipAutomaticoColumn), Value, dt760_051.RipAutomaticoColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_051.CalcoloColumn), dt760_051.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_051", Value.ToString))
                Else
                    MyBase.SetField(Me(dt760_051.CalcoloColumn), Value, dt760_051.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Art168Ter() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_051.Art168TerColumn), dt760_051.Art168TerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_051.Art168TerColumn), Value, dt760_051.Art168TerColumn.ColumnName)
            End Set
        End Property

        Public Property CasiPar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_051.CasiParColumn), dt760_051.CasiParColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_051.CasiParColumn), Value, dt760_051.CasiParColumn.ColumnName)
            End Set
        End Property

        Public Property CE12_EccImpNazc1() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc1Column), dt760_051.CE12_EccImpNazc1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE12_EccImpNazc1Column), Value, dt760_051.CE12_EccImpNazc1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE12_EccImpNazc1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc1Column), dt760_051.CE12_EccImpNazc1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE12_EccImpNazc2() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc2Column), dt760_051.CE12_EccImpNazc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE12_EccImpNazc2Column), Value, dt760_051.CE12_EccImpNazc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE12_EccImpNazc2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc2Column), dt760_051.CE12_EccImpNazc2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE12_EccImpNazc3() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc3Column), dt760_051.CE12_EccImpNazc3Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE12_EccImpNazc3Column), Value, dt760_051.CE12_EccImpNazc3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE12_EccImpNazc3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc3Column), dt760_051.CE12_EccImpNazc3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE12_EccImpNazc4() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc4Column), dt760_051.CE12_EccImpNazc4Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE12_EccImpNazc4Column), Value, dt760_051.CE12_EccImpNazc4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE12_EccImpNazc4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc4Column), dt760_051.CE12_EccImpNazc4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE12_EccImpNazc5() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc5Column), dt760_051.CE12_EccImpNazc5Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE12_EccImpNazc5Column), Value, dt760_051.CE12_EccImpNazc5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE12_EccImpNazc5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc5Column), dt760_051.CE12_EccImpNazc5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE13_EccImpEstc1() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc1Column), dt760_051.CE13_EccImpEstc1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE13_EccImpEstc1Column), Value, dt760_051.CE13_EccImpEstc1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE13_EccImpEstc1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc1Column), dt760_051.CE13_EccImpEstc1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE13_EccImpEstc2() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc2Column), dt760_051.CE13_EccImpEstc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE13_EccImpEstc2Column), Value, dt760_051.CE13_EccImpEstc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE13_EccImpEstc2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc2Column), dt760_051.CE13_EccImpEstc2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE13_EccImpEstc3() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc3Column), dt760_051.CE13_EccImpEstc3Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE13_EccImpEstc3Column), Value, dt760_051.CE13_EccImpEstc3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE13_EccImpEstc3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc3Column), dt760_051.CE13_EccImpEstc3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE13_EccImpEstc4() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc4Column), dt760_051.CE13_EccImpEstc4Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE13_EccImpEstc4Column), Value, dt760_051.CE13_EccImpEstc4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE13_EccImpEstc4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc4Column), dt760_051.CE13_EccImpEstc4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE13_EccImpEstc5() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc5Column), dt760_051.CE13_EccImpEstc5Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE13_EccImpEstc5Column), Value, dt760_051.CE13_EccImpEstc5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE13_EccImpEstc5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc5Column), dt760_051.CE13_EccImpEstc5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE14_ImpNazResc2() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc2Column), dt760_051.CE14_ImpNazResc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE14_ImpNazResc2Column), Value, dt760_051.CE14_ImpNazResc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE14_ImpNazResc2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc2Column), dt760_051.CE14_ImpNazResc2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE14_ImpNazResc3() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc3Column), dt760_051.CE14_ImpNazResc3Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE14_ImpNazResc3Column), Value, dt760_051.CE14_ImpNazResc3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE14_ImpNazResc3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc3Column), dt760_051.CE14_ImpNazResc3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE14_ImpNazResc4() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc4Column), dt760_051.CE14_ImpNazResc4Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE14_ImpNazResc4Column), Value, dt760_051.CE14_ImpNazResc4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE14_ImpNazResc4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc4Column), dt760_051.CE14_ImpNazResc4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE14_ImpNazResc5() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc5Column), dt760_051.CE14_ImpNazResc5Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE14_ImpNazResc5Column), Value, dt760_051.CE14_ImpNazResc5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE14_ImpNazResc5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc5Column), dt760_051.CE14_ImpNazResc5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE15_ImpEstResc2() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc2Column), dt760_051.CE15_ImpEstResc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE15_ImpEstResc2Column), Value, dt760_051.CE15_ImpEstResc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE15_ImpEstResc2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc2Column), dt760_051.CE15_ImpEstResc2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE15_ImpEstResc3() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc3Column), dt760_051.CE15_ImpEstResc3Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE15_ImpEstResc3Column), Value, dt760_051.CE15_ImpEstResc3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE15_ImpEstResc3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc3Column), dt760_051.CE15_ImpEstResc3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE15_ImpEstResc4() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc4Column), dt760_051.CE15_ImpEstResc4Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE15_ImpEstResc4Column), Value, dt760_051.CE15_ImpEstResc4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE15_ImpEstResc4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc4Column), dt760_051.CE15_ImpEstResc4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE15_ImpEstResc5() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc5Column), dt760_051.CE15_ImpEstResc5Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE15_ImpEstResc5Column), Value, dt760_051.CE15_ImpEstResc5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE15_ImpEstResc5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc5Column), dt760_051.CE15_ImpEstResc5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE12_EccImpNazc6() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc6Column), dt760_051.CE12_EccImpNazc6Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE12_EccImpNazc6Column), Value, dt760_051.CE12_EccImpNazc6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE12_EccImpNazc6(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc6Column), dt760_051.CE12_EccImpNazc6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE12_EccImpNazc7() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc7Column), dt760_051.CE12_EccImpNazc7Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE12_EccImpNazc7Column), Value, dt760_051.CE12_EccImpNazc7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE12_EccImpNazc7(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc7Column), dt760_051.CE12_EccImpNazc7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE12_EccImpNazc8() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc8Column), dt760_051.CE12_EccImpNazc8Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE12_EccImpNazc8Column), Value, dt760_051.CE12_EccImpNazc8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE12_EccImpNazc8(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc8Column), dt760_051.CE12_EccImpNazc8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE12_EccImpNazc9() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc9Column), dt760_051.CE12_EccImpNazc9Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE12_EccImpNazc9Column), Value, dt760_051.CE12_EccImpNazc9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE12_EccImpNazc9(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc9Column), dt760_051.CE12_EccImpNazc9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE13_EccImpEstc6() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc6Column), dt760_051.CE13_EccImpEstc6Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE13_EccImpEstc6Column), Value, dt760_051.CE13_EccImpEstc6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE13_EccImpEstc6(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc6Column), dt760_051.CE13_EccImpEstc6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE13_EccImpEstc7() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc7Column), dt760_051.CE13_EccImpEstc7Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE13_EccImpEstc7Column), Value, dt760_051.CE13_EccImpEstc7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE13_EccImpEstc7(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc7Column), dt760_051.CE13_EccImpEstc7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE13_EccImpEstc8() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc8Column), dt760_051.CE13_EccImpEstc8Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE13_EccImpEstc8Column), Value, dt760_051.CE13_EccImpEstc8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE13_EccImpEstc8(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc8Column), dt760_051.CE13_EccImpEstc8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE13_EccImpEstc9() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc9Column), dt760_051.CE13_EccImpEstc9Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE13_EccImpEstc9Column), Value, dt760_051.CE13_EccImpEstc9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE13_EccImpEstc9(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc9Column), dt760_051.CE13_EccImpEstc9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE14_ImpNazResc6() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc6Column), dt760_051.CE14_ImpNazResc6Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE14_ImpNazResc6Column), Value, dt760_051.CE14_ImpNazResc6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE14_ImpNazResc6(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc6Column), dt760_051.CE14_ImpNazResc6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE14_ImpNazResc7() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc7Column), dt760_051.CE14_ImpNazResc7Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE14_ImpNazResc7Column), Value, dt760_051.CE14_ImpNazResc7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE14_ImpNazResc7(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc7Column), dt760_051.CE14_ImpNazResc7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE14_ImpNazResc8() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc8Column), dt760_051.CE14_ImpNazResc8Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE14_ImpNazResc8Column), Value, dt760_051.CE14_ImpNazResc8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE14_ImpNazResc8(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc8Column), dt760_051.CE14_ImpNazResc8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE14_ImpNazResc9() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc9Column), dt760_051.CE14_ImpNazResc9Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE14_ImpNazResc9Column), Value, dt760_051.CE14_ImpNazResc9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE14_ImpNazResc9(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc9Column), dt760_051.CE14_ImpNazResc9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE15_ImpEstResc6() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc6Column), dt760_051.CE15_ImpEstResc6Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE15_ImpEstResc6Column), Value, dt760_051.CE15_ImpEstResc6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE15_ImpEstResc6(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc6Column), dt760_051.CE15_ImpEstResc6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE15_ImpEstResc7() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc7Column), dt760_051.CE15_ImpEstResc7Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE15_ImpEstResc7Column), Value, dt760_051.CE15_ImpEstResc7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE15_ImpEstResc7(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc7Column), dt760_051.CE15_ImpEstResc7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE15_ImpEstResc8() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc8Column), dt760_051.CE15_ImpEstResc8Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE15_ImpEstResc8Column), Value, dt760_051.CE15_ImpEstResc8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE15_ImpEstResc8(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc8Column), dt760_051.CE15_ImpEstResc8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE15_ImpEstResc9() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc9Column), dt760_051.CE15_ImpEstResc9Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE15_ImpEstResc9Column), Value, dt760_051.CE15_ImpEstResc9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE15_ImpEstResc9(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc9Column), dt760_051.CE15_ImpEstResc9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE16_TotNaz() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_TotNazColumn), dt760_051.CE16_TotNazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE16_TotNazColumn), Value, dt760_051.CE16_TotNazColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE16_TotNaz(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_TotNazColumn), dt760_051.CE16_TotNazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE16_TotEst() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_TotEstColumn), dt760_051.CE16_TotEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE16_TotEstColumn), Value, dt760_051.CE16_TotEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE16_TotEst(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_TotEstColumn), dt760_051.CE16_TotEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE16_Cred() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_CredColumn), dt760_051.CE16_CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE16_CredColumn), Value, dt760_051.CE16_CredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE16_Cred(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_CredColumn), dt760_051.CE16_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE16_Flag() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_051.CE16_FlagColumn), dt760_051.CE16_FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt760_051.CE16_FlagColumn), Value, dt760_051.CE16_FlagColumn.ColumnName)
            End Set
        End Property

        Public Property CE16_ValRif() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_ValRifColumn), dt760_051.CE16_ValRifColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE16_ValRifColumn), Value, dt760_051.CE16_ValRifColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE16_ValRif(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_ValRifColumn), dt760_051.CE16_ValRifColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE16_QuoBranch() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_QuoBranchColumn), dt760_051.CE16_QuoBranchColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE16_QuoBranchColumn), Value, dt760_051.CE16_QuoBranchColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE16_QuoBranch(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_QuoBranchColumn), dt760_051.CE16_QuoBranchColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpNaz_IIB() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.EccImpNaz_IIBColumn), dt760_051.EccImpNaz_IIBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.EccImpNaz_IIBColumn), Value, dt760_051.EccImpNaz_IIBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpNaz_IIB(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.EccImpNaz_IIBColumn), dt760_051.EccImpNaz_IIBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpEst_IIB() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.EccImpEst_IIBColumn), dt760_051.EccImpEst_IIBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.EccImpEst_IIBColumn), Value, dt760_051.EccImpEst_IIBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpEst_IIB(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.EccImpEst_IIBColumn), dt760_051.EccImpEst_IIBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE12_EccImpNazc_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc_AccColumn), dt760_051.CE12_EccImpNazc_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE12_EccImpNazc_AccColumn), Value, dt760_051.CE12_EccImpNazc_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE12_EccImpNazc_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE12_EccImpNazc_AccColumn), dt760_051.CE12_EccImpNazc_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE13_EccImpEstc_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc_AccColumn), dt760_051.CE13_EccImpEstc_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE13_EccImpEstc_AccColumn), Value, dt760_051.CE13_EccImpEstc_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE13_EccImpEstc_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE13_EccImpEstc_AccColumn), dt760_051.CE13_EccImpEstc_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE14_ImpNazResc_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc_AccColumn), dt760_051.CE14_ImpNazResc_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE14_ImpNazResc_AccColumn), Value, dt760_051.CE14_ImpNazResc_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE14_ImpNazResc_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE14_ImpNazResc_AccColumn), dt760_051.CE14_ImpNazResc_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE15_ImpEstResc_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc_AccColumn), dt760_051.CE15_ImpEstResc_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE15_ImpEstResc_AccColumn), Value, dt760_051.CE15_ImpEstResc_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE15_ImpEstResc_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE15_ImpEstResc_AccColumn), dt760_051.CE15_ImpEstResc_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE16_TotNaz_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_TotNaz_AccColumn), dt760_051.CE16_TotNaz_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE16_TotNaz_AccColumn), Value, dt760_051.CE16_TotNaz_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE16_TotNaz_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_TotNaz_AccColumn), dt760_051.CE16_TotNaz_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE16_TotEst_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_TotEst_AccColumn), dt760_051.CE16_TotEst_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE16_TotEst_AccColumn), Value, dt760_051.CE16_TotEst_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE16_TotEst_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_TotEst_AccColumn), dt760_051.CE16_TotEst_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE16_Cred_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_Cred_AccColumn), dt760_051.CE16_Cred_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE16_Cred_AccColumn), Value, dt760_051.CE16_Cred_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE16_Cred_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_Cred_AccColumn), dt760_051.CE16_Cred_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE16_Flag_Acc() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_051.CE16_Flag_AccColumn), dt760_051.CE16_Flag_AccColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me(dt760_051.CE16_Flag_AccColumn), Value, dt760_051.CE16_Flag_AccColumn.ColumnName)
            End Set
        End Property

        Public Property CE16_ValRif_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_ValRif_AccColumn), dt760_051.CE16_ValRif_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE16_ValRif_AccColumn), Value, dt760_051.CE16_ValRif_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE16_ValRif_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_ValRif_AccColumn), dt760_051.CE16_ValRif_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CE16_QuoBranch_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_QuoBranch_AccColumn), dt760_051.CE16_QuoBranch_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.CE16_QuoBranch_AccColumn), Value, dt760_051.CE16_QuoBranch_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CE16_QuoBranch_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.CE16_QuoBranch_AccColumn), dt760_051.CE16_QuoBranch_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpNaz_IIB_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.EccImpNaz_IIB_AccColumn), dt760_051.EccImpNaz_IIB_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.EccImpNaz_IIB_AccColumn), Value, dt760_051.EccImpNaz_IIB_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpNaz_IIB_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.EccImpNaz_IIB_AccColumn), dt760_051.EccImpNaz_IIB_AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpEst_IIB_Acc() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.EccImpEst_IIB_AccColumn), dt760_051.EccImpEst_IIB_AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                MyBase.SetField(Me(dt760_051.EccImpEst_IIB_AccColumn), Value, dt760_051.EccImpEst_IIB_AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpEst_IIB_Acc(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_051.EccImpEst_IIB_AccColumn), dt760_051.EccImpEst_IIB_AccColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Sys_NumArc() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_051.Sys_NumArcColumn), dt760_051.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(Me(dt760_051.Sys_NumArcColumn), Value, dt760_051.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(dt760_051.Sys_IdentityColumn), dt760_051.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                MyBase.SetField(Me(dt760_051.Sys_IdentityColumn), Value, dt760_051.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(dt760_051.Sys_NumDicColumn), dt760_051.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                MyBase.SetField(Me(dt760_051.Sys_NumDicColumn), Value, dt760_051.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

#End Region


End Class
