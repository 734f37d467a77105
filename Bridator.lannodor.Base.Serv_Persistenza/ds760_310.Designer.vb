Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_310
    Inherits DataSetBase


    Private dt760_310 As _760_310DataTable


    Public Sub New()
        MyBase.New()
        Call InitClass()
    End Sub
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
        If Not (strSchema Is Nothing) Then
            Dim ds As New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_310") Is Nothing) Then
                Me.Tables.Add(New _760_310DataTable(ds.Tables("760_310")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Call InitVars()
        Else
            Call InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt760_310 = CType(Me.Tables("760_310"), _760_310DataTable)
        If Not (dt760_310 Is Nothing) Then
            dt760_310.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_310"
        Me.EnforceConstraints = True
        Me.dt760_310 = New _760_310DataTable()
        Tables.Add(dt760_310)
    End Sub
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Shadows Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function
    Public ReadOnly Property _760_310() As _760_310DataTable
        Get
            Return dt760_310
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_310 = CType(MyBase.Clone, ds760_310)
        cln.InitVars()
        Return cln
    End Function
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_310DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiavePadreMov As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcCodEst As System.Data.DataColumn
        Private dcRipAutomatico As System.Data.DataColumn
        Private dcCalcolo As System.Data.DataColumn
        Private dcArt168ter As System.Data.DataColumn
        Private dcPiuPeriodi As System.Data.DataColumn
        Private dcCasiPar As System.Data.DataColumn
        Private dcNE11_EccImpNazc1 As System.Data.DataColumn
        Private dcNE11_EccImpNazc2 As System.Data.DataColumn
        Private dcNE11_EccImpNazc3 As System.Data.DataColumn
        Private dcNE11_EccImpNazc4 As System.Data.DataColumn
        Private dcNE11_EccImpNazc5 As System.Data.DataColumn
        Private dcNE11_EccImpNazc6 As System.Data.DataColumn
        Private dcNE11_EccImpNazc7 As System.Data.DataColumn
        Private dcNE11_EccImpNazc8 As System.Data.DataColumn
        Private dcNE11_EccImpNazc9 As System.Data.DataColumn
        Private dcNE12_EccImpEstc1 As System.Data.DataColumn
        Private dcNE12_EccImpEstc2 As System.Data.DataColumn
        Private dcNE12_EccImpEstc3 As System.Data.DataColumn
        Private dcNE12_EccImpEstc4 As System.Data.DataColumn
        Private dcNE12_EccImpEstc5 As System.Data.DataColumn
        Private dcNE12_EccImpEstc6 As System.Data.DataColumn
        Private dcNE12_EccImpEstc7 As System.Data.DataColumn
        Private dcNE12_EccImpEstc8 As System.Data.DataColumn
        Private dcNE12_EccImpEstc9 As System.Data.DataColumn
        Private dcNE13_ImpNazResc2 As System.Data.DataColumn
        Private dcNE13_ImpNazResc3 As System.Data.DataColumn
        Private dcNE13_ImpNazResc4 As System.Data.DataColumn
        Private dcNE13_ImpNazResc5 As System.Data.DataColumn
        Private dcNE13_ImpNazResc6 As System.Data.DataColumn
        Private dcNE13_ImpNazResc7 As System.Data.DataColumn
        Private dcNE13_ImpNazResc8 As System.Data.DataColumn
        Private dcNE13_ImpNazResc9 As System.Data.DataColumn
        Private dcNE14_ImpEstResc2 As System.Data.DataColumn
        Private dcNE14_ImpEstResc3 As System.Data.DataColumn
        Private dcNE14_ImpEstResc4 As System.Data.DataColumn
        Private dcNE14_ImpEstResc5 As System.Data.DataColumn
        Private dcNE14_ImpEstResc6 As System.Data.DataColumn
        Private dcNE14_ImpEstResc7 As System.Data.DataColumn
        Private dcNE14_ImpEstResc8 As System.Data.DataColumn
        Private dcNE14_ImpEstResc9 As System.Data.DataColumn
        Private dcNE15_TotNaz As System.Data.DataColumn
        Private dcNE15_TotEst As System.Data.DataColumn
        Private dcNE15_Cred As System.Data.DataColumn
        Private dcNE15_Flag As System.Data.DataColumn
        Private dcNE15_ValRif As System.Data.DataColumn
        Private dcNE15_QuoImpBranch As System.Data.DataColumn
        Private dcEccImpNaz_IB As System.Data.DataColumn
        Private dcEccImpEst_IB As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        Friend Sub New()
            MyBase.New("760_310")
            InitClass()
            'Setto il nome del database dal quale verrà preso lo schema
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            'Setto il nome del database dal quale verrà preso lo schema
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiavePadreMov = Me.Columns("ChiavePadreMov")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCodEst = Me.Columns("CodEst")
            dcRipAutomatico = Me.Columns("RipAutomatico")
            dcCalcolo = Me.Columns("Calcolo")
            dcArt168ter = Me.Columns("Art168ter")
            dcPiuPeriodi = Me.Columns("PiuPeriodi")
            dcCasiPar = Me.Columns("CasiPar")
            dcNE11_EccImpNazc1 = Me.Columns("NE11_EccImpNazc1")
            dcNE11_EccImpNazc2 = Me.Columns("NE11_EccImpNazc2")
            dcNE11_EccImpNazc3 = Me.Columns("NE11_EccImpNazc3")
            dcNE11_EccImpNazc4 = Me.Columns("NE11_EccImpNazc4")
            dcNE11_EccImpNazc5 = Me.Columns("NE11_EccImpNazc5")
            dcNE11_EccImpNazc6 = Me.Columns("NE11_EccImpNazc6")
            dcNE11_EccImpNazc7 = Me.Columns("NE11_EccImpNazc7")
            dcNE11_EccImpNazc8 = Me.Columns("NE11_EccImpNazc8")
            dcNE11_EccImpNazc9 = Me.Columns("NE11_EccImpNazc9")
            dcNE12_EccImpEstc1 = Me.Columns("NE12_EccImpEstc1")
            dcNE12_EccImpEstc2 = Me.Columns("NE12_EccImpEstc2")
            dcNE12_EccImpEstc3 = Me.Columns("NE12_EccImpEstc3")
            dcNE12_EccImpEstc4 = Me.Columns("NE12_EccImpEstc4")
            dcNE12_EccImpEstc5 = Me.Columns("NE12_EccImpEstc5")
            dcNE12_EccImpEstc6 = Me.Columns("NE12_EccImpEstc6")
            dcNE12_EccImpEstc7 = Me.Columns("NE12_EccImpEstc7")
            dcNE12_EccImpEstc8 = Me.Columns("NE12_EccImpEstc8")
            dcNE12_EccImpEstc9 = Me.Columns("NE12_EccImpEstc9")
            dcNE13_ImpNazResc2 = Me.Columns("NE13_ImpNazResc2")
            dcNE13_ImpNazResc3 = Me.Columns("NE13_ImpNazResc3")
            dcNE13_ImpNazResc4 = Me.Columns("NE13_ImpNazResc4")
            dcNE13_ImpNazResc5 = Me.Columns("NE13_ImpNazResc5")
            dcNE13_ImpNazResc6 = Me.Columns("NE13_ImpNazResc6")
            dcNE13_ImpNazResc7 = Me.Columns("NE13_ImpNazResc7")
            dcNE13_ImpNazResc8 = Me.Columns("NE13_ImpNazResc8")
            dcNE13_ImpNazResc9 = Me.Columns("NE13_ImpNazResc9")
            dcNE14_ImpEstResc2 = Me.Columns("NE14_ImpEstResc2")
            dcNE14_ImpEstResc3 = Me.Columns("NE14_ImpEstResc3")
            dcNE14_ImpEstResc4 = Me.Columns("NE14_ImpEstResc4")
            dcNE14_ImpEstResc5 = Me.Columns("NE14_ImpEstResc5")
            dcNE14_ImpEstResc6 = Me.Columns("NE14_ImpEstResc6")
            dcNE14_ImpEstResc7 = Me.Columns("NE14_ImpEstResc7")
            dcNE14_ImpEstResc8 = Me.Columns("NE14_ImpEstResc8")
            dcNE14_ImpEstResc9 = Me.Columns("NE14_ImpEstResc9")
            dcNE15_TotNaz = Me.Columns("NE15_TotNaz")
            dcNE15_TotEst = Me.Columns("NE15_TotEst")
            dcNE15_Cred = Me.Columns("NE15_Cred")
            dcNE15_Flag = Me.Columns("NE15_Flag")
            dcNE15_ValRif = Me.Columns("NE15_ValRif")
            dcNE15_QuoImpBranch = Me.Columns("NE15_QuoImpBranch")
            dcEccImpNaz_IB = Me.Columns("EccImpNaz_IB")
            dcEccImpEst_IB = Me.Columns("EccImpEst_IB")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreMov)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3
            dcCodEst.ExtendedProperties.Add("PK", True)
            Columns.Add(dcCodEst)
            dcRipAutomatico = New DataColumn("RipAutomatico", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRipAutomatico.MaxLength = 1
            dcRipAutomatico.ExtendedProperties.Add("PK", True)
            Columns.Add(dcRipAutomatico)
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            dcArt168ter = New DataColumn("Art168ter", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcArt168ter.MaxLength = 1
            Columns.Add(dcArt168ter)
            dcPiuPeriodi = New DataColumn("PiuPeriodi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPiuPeriodi.MaxLength = 1
            Columns.Add(dcPiuPeriodi)
            dcCasiPar = New DataColumn("CasiPar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCasiPar.MaxLength = 1
            Columns.Add(dcCasiPar)
            dcNE11_EccImpNazc1 = New DataColumn("NE11_EccImpNazc1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE11_EccImpNazc1)
            dcNE11_EccImpNazc2 = New DataColumn("NE11_EccImpNazc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE11_EccImpNazc2)
            dcNE11_EccImpNazc3 = New DataColumn("NE11_EccImpNazc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE11_EccImpNazc3)
            dcNE11_EccImpNazc4 = New DataColumn("NE11_EccImpNazc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE11_EccImpNazc4)
            dcNE11_EccImpNazc5 = New DataColumn("NE11_EccImpNazc5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE11_EccImpNazc5)
            dcNE11_EccImpNazc6 = New DataColumn("NE11_EccImpNazc6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE11_EccImpNazc6)
            dcNE11_EccImpNazc7 = New DataColumn("NE11_EccImpNazc7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE11_EccImpNazc7)
            dcNE11_EccImpNazc8 = New DataColumn("NE11_EccImpNazc8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE11_EccImpNazc8)
            dcNE11_EccImpNazc9 = New DataColumn("NE11_EccImpNazc9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE11_EccImpNazc9)
            dcNE12_EccImpEstc1 = New DataColumn("NE12_EccImpEstc1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE12_EccImpEstc1)
            dcNE12_EccImpEstc2 = New DataColumn("NE12_EccImpEstc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE12_EccImpEstc2)
            dcNE12_EccImpEstc3 = New DataColumn("NE12_EccImpEstc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE12_EccImpEstc3)
            dcNE12_EccImpEstc4 = New DataColumn("NE12_EccImpEstc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE12_EccImpEstc4)
            dcNE12_EccImpEstc5 = New DataColumn("NE12_EccImpEstc5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE12_EccImpEstc5)
            dcNE12_EccImpEstc6 = New DataColumn("NE12_EccImpEstc6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE12_EccImpEstc6)
            dcNE12_EccImpEstc7 = New DataColumn("NE12_EccImpEstc7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE12_EccImpEstc7)
            dcNE12_EccImpEstc8 = New DataColumn("NE12_EccImpEstc8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE12_EccImpEstc8)
            dcNE12_EccImpEstc9 = New DataColumn("NE12_EccImpEstc9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE12_EccImpEstc9)
            dcNE13_ImpNazResc2 = New DataColumn("NE13_ImpNazResc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE13_ImpNazResc2)
            dcNE13_ImpNazResc3 = New DataColumn("NE13_ImpNazResc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE13_ImpNazResc3)
            dcNE13_ImpNazResc4 = New DataColumn("NE13_ImpNazResc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE13_ImpNazResc4)
            dcNE13_ImpNazResc5 = New DataColumn("NE13_ImpNazResc5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE13_ImpNazResc5)
            dcNE13_ImpNazResc6 = New DataColumn("NE13_ImpNazResc6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE13_ImpNazResc6)
            dcNE13_ImpNazResc7 = New DataColumn("NE13_ImpNazResc7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE13_ImpNazResc7)
            dcNE13_ImpNazResc8 = New DataColumn("NE13_ImpNazResc8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE13_ImpNazResc8)
            dcNE13_ImpNazResc9 = New DataColumn("NE13_ImpNazResc9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE13_ImpNazResc9)
            dcNE14_ImpEstResc2 = New DataColumn("NE14_ImpEstResc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE14_ImpEstResc2)
            dcNE14_ImpEstResc3 = New DataColumn("NE14_ImpEstResc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE14_ImpEstResc3)
            dcNE14_ImpEstResc4 = New DataColumn("NE14_ImpEstResc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE14_ImpEstResc4)
            dcNE14_ImpEstResc5 = New DataColumn("NE14_ImpEstResc5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE14_ImpEstResc5)
            dcNE14_ImpEstResc6 = New DataColumn("NE14_ImpEstResc6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE14_ImpEstResc6)
            dcNE14_ImpEstResc7 = New DataColumn("NE14_ImpEstResc7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE14_ImpEstResc7)
            dcNE14_ImpEstResc8 = New DataColumn("NE14_ImpEstResc8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE14_ImpEstResc8)
            dcNE14_ImpEstResc9 = New DataColumn("NE14_ImpEstResc9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE14_ImpEstResc9)
            dcNE15_TotNaz = New DataColumn("NE15_TotNaz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE15_TotNaz)
            dcNE15_TotEst = New DataColumn("NE15_TotEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE15_TotEst)
            dcNE15_Cred = New DataColumn("NE15_Cred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE15_Cred)
            dcNE15_Flag = New DataColumn("NE15_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE15_Flag)
            dcNE15_ValRif = New DataColumn("NE15_ValRif", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE15_ValRif)
            dcNE15_QuoImpBranch = New DataColumn("NE15_QuoImpBranch", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNE15_QuoImpBranch)
            dcEccImpNaz_IB = New DataColumn("EccImpNaz_IB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccImpNaz_IB)
            dcEccImpEst_IB = New DataColumn("EccImpEst_IB", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccImpEst_IB)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_310", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property
        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property
        Public ReadOnly Property ChiavePadreMovColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreMov
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property CodEstColumn() As System.Data.DataColumn
            Get
                Return dcCodEst
            End Get
        End Property
        Public ReadOnly Property RipAutomaticoColumn() As System.Data.DataColumn
            Get
                Return dcRipAutomatico
            End Get
        End Property
        Public ReadOnly Property CalcoloColumn() As System.Data.DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property
        Public ReadOnly Property Art168terColumn() As System.Data.DataColumn
            Get
                Return dcArt168ter
            End Get
        End Property
        Public ReadOnly Property PiuPeriodiColumn() As System.Data.DataColumn
            Get
                Return dcPiuPeriodi
            End Get
        End Property
        Public ReadOnly Property CasiParColumn() As System.Data.DataColumn
            Get
                Return dcCasiPar
            End Get
        End Property
        Public ReadOnly Property NE11_EccImpNazc1Column() As System.Data.DataColumn
            Get
                Return dcNE11_EccImpNazc1
            End Get
        End Property
        Public ReadOnly Property NE11_EccImpNazc2Column() As System.Data.DataColumn
            Get
                Return dcNE11_EccImpNazc2
            End Get
        End Property
        Public ReadOnly Property NE11_EccImpNazc3Column() As System.Data.DataColumn
            Get
                Return dcNE11_EccImpNazc3
            End Get
        End Property
        Public ReadOnly Property NE11_EccImpNazc4Column() As System.Data.DataColumn
            Get
                Return dcNE11_EccImpNazc4
            End Get
        End Property
        Public ReadOnly Property NE11_EccImpNazc5Column() As System.Data.DataColumn
            Get
                Return dcNE11_EccImpNazc5
            End Get
        End Property
        Public ReadOnly Property NE11_EccImpNazc6Column() As System.Data.DataColumn
            Get
                Return dcNE11_EccImpNazc6
            End Get
        End Property
        Public ReadOnly Property NE11_EccImpNazc7Column() As System.Data.DataColumn
            Get
                Return dcNE11_EccImpNazc7
            End Get
        End Property
        Public ReadOnly Property NE11_EccImpNazc8Column() As System.Data.DataColumn
            Get
                Return dcNE11_EccImpNazc8
            End Get
        End Property
        Public ReadOnly Property NE11_EccImpNazc9Column() As System.Data.DataColumn
            Get
                Return dcNE11_EccImpNazc9
            End Get
        End Property
        Public ReadOnly Property NE12_EccImpEstc1Column() As System.Data.DataColumn
            Get
                Return dcNE12_EccImpEstc1
            End Get
        End Property
        Public ReadOnly Property NE12_EccImpEstc2Column() As System.Data.DataColumn
            Get
                Return dcNE12_EccImpEstc2
            End Get
        End Property
        Public ReadOnly Property NE12_EccImpEstc3Column() As System.Data.DataColumn
            Get
                Return dcNE12_EccImpEstc3
            End Get
        End Property
        Public ReadOnly Property NE12_EccImpEstc4Column() As System.Data.DataColumn
            Get
                Return dcNE12_EccImpEstc4
            End Get
        End Property
        Public ReadOnly Property NE12_EccImpEstc5Column() As System.Data.DataColumn
            Get
                Return dcNE12_EccImpEstc5
            End Get
        End Property
        Public ReadOnly Property NE12_EccImpEstc6Column() As System.Data.DataColumn
            Get
                Return dcNE12_EccImpEstc6
            End Get
        End Property
        Public ReadOnly Property NE12_EccImpEstc7Column() As System.Data.DataColumn
            Get
                Return dcNE12_EccImpEstc7
            End Get
        End Property
        Public ReadOnly Property NE12_EccImpEstc8Column() As System.Data.DataColumn
            Get
                Return dcNE12_EccImpEstc8
            End Get
        End Property
        Public ReadOnly Property NE12_EccImpEstc9Column() As System.Data.DataColumn
            Get
                Return dcNE12_EccImpEstc9
            End Get
        End Property
        Public ReadOnly Property NE13_ImpNazResc2Column() As System.Data.DataColumn
            Get
                Return dcNE13_ImpNazResc2
            End Get
        End Property
        Public ReadOnly Property NE13_ImpNazResc3Column() As System.Data.DataColumn
            Get
                Return dcNE13_ImpNazResc3
            End Get
        End Property
        Public ReadOnly Property NE13_ImpNazResc4Column() As System.Data.DataColumn
            Get
                Return dcNE13_ImpNazResc4
            End Get
        End Property
        Public ReadOnly Property NE13_ImpNazResc5Column() As System.Data.DataColumn
            Get
                Return dcNE13_ImpNazResc5
            End Get
        End Property
        Public ReadOnly Property NE13_ImpNazResc6Column() As System.Data.DataColumn
            Get
                Return dcNE13_ImpNazResc6
            End Get
        End Property
        Public ReadOnly Property NE13_ImpNazResc7Column() As System.Data.DataColumn
            Get
                Return dcNE13_ImpNazResc7
            End Get
        End Property
        Public ReadOnly Property NE13_ImpNazResc8Column() As System.Data.DataColumn
            Get
                Return dcNE13_ImpNazResc8
            End Get
        End Property
        Public ReadOnly Property NE13_ImpNazResc9Column() As System.Data.DataColumn
            Get
                Return dcNE13_ImpNazResc9
            End Get
        End Property
        Public ReadOnly Property NE14_ImpEstResc2Column() As System.Data.DataColumn
            Get
                Return dcNE14_ImpEstResc2
            End Get
        End Property
        Public ReadOnly Property NE14_ImpEstResc3Column() As System.Data.DataColumn
            Get
                Return dcNE14_ImpEstResc3
            End Get
        End Property
        Public ReadOnly Property NE14_ImpEstResc4Column() As System.Data.DataColumn
            Get
                Return dcNE14_ImpEstResc4
            End Get
        End Property
        Public ReadOnly Property NE14_ImpEstResc5Column() As System.Data.DataColumn
            Get
                Return dcNE14_ImpEstResc5
            End Get
        End Property
        Public ReadOnly Property NE14_ImpEstResc6Column() As System.Data.DataColumn
            Get
                Return dcNE14_ImpEstResc6
            End Get
        End Property
        Public ReadOnly Property NE14_ImpEstResc7Column() As System.Data.DataColumn
            Get
                Return dcNE14_ImpEstResc7
            End Get
        End Property
        Public ReadOnly Property NE14_ImpEstResc8Column() As System.Data.DataColumn
            Get
                Return dcNE14_ImpEstResc8
            End Get
        End Property
        Public ReadOnly Property NE14_ImpEstResc9Column() As System.Data.DataColumn
            Get
                Return dcNE14_ImpEstResc9
            End Get
        End Property
        Public ReadOnly Property NE15_TotNazColumn() As System.Data.DataColumn
            Get
                Return dcNE15_TotNaz
            End Get
        End Property
        Public ReadOnly Property NE15_TotEstColumn() As System.Data.DataColumn
            Get
                Return dcNE15_TotEst
            End Get
        End Property
        Public ReadOnly Property NE15_CredColumn() As System.Data.DataColumn
            Get
                Return dcNE15_Cred
            End Get
        End Property
        Public ReadOnly Property NE15_FlagColumn() As System.Data.DataColumn
            Get
                Return dcNE15_Flag
            End Get
        End Property
        Public ReadOnly Property NE15_ValRifColumn() As System.Data.DataColumn
            Get
                Return dcNE15_ValRif
            End Get
        End Property
        Public ReadOnly Property NE15_QuoImpBranchColumn() As System.Data.DataColumn
            Get
                Return dcNE15_QuoImpBranch
            End Get
        End Property
        Public ReadOnly Property EccImpNaz_IBColumn() As System.Data.DataColumn
            Get
                Return dcEccImpNaz_IB
            End Get
        End Property
        Public ReadOnly Property EccImpEst_IBColumn() As System.Data.DataColumn
            Get
                Return dcEccImpEst_IB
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
                Return Me.Rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_310Row
            Get
                Return CType(Me.Rows(index), _760_310Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_310DataTable = CType(MyBase.Clone, _760_310DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_310Row() As _760_310Row
            Return CType(Me.NewRow, _760_310Row)
        End Function


        Public Sub Remove_760_310Row(ByVal row As _760_310Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_310Row(ByVal row As _760_310Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function


        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_310Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_310Row)
        End Function


        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_310Row
            Return CType(Me.Rows.Find(New Object(5) {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_310Row)
        End Function


    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_310Row
        Inherits DataRowBase


        Private dt760_310 As _760_310DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_310 = CType(Me.Table, _760_310DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_310.FLAGColumn), dt760_310.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_310.FLAGColumn), value, dt760_310.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_310.DatVarColumn), dt760_310.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_310.DatVarColumn), value, dt760_310.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_310.OraVarColumn), dt760_310.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_310.OraVarColumn), value, dt760_310.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_310.FlagEditColumn), dt760_310.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_310.FlagEditColumn), value, dt760_310.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_310.ChiavePadreDicColumn), dt760_310.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_310.ChiavePadreDicColumn), value, dt760_310.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_310.ChiavePadreCustomColumn), dt760_310.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_310.ChiavePadreCustomColumn), value, dt760_310.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreMov() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_310.ChiavePadreMovColumn), dt760_310.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_310.ChiavePadreMovColumn), value, dt760_310.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_310.ChiaveCustomColumn), dt760_310.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_310.ChiaveCustomColumn), value, dt760_310.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property CodEst() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_310.CodEstColumn), dt760_310.CodEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_310.CodEstColumn), value, dt760_310.CodEstColumn.ColumnName)
            End Set
        End Property
        Public Property RipAutomatico() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_310.RipAutomaticoColumn), dt760_310.RipAutomaticoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_310.RipAutomaticoColumn), value, dt760_310.RipAutomaticoColumn.ColumnName)
            End Set
        End Property
        Public Property Calcolo() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_310.CalcoloColumn), dt760_310.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_310", value.ToString))
                    Exit Property
                Else
                    MyBase.SetField(Me(dt760_310.CalcoloColumn), value, dt760_310.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property Art168ter() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_310.Art168terColumn), dt760_310.Art168terColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_310.Art168terColumn), value, dt760_310.Art168terColumn.ColumnName)
            End Set
        End Property
        Public Property PiuPeriodi() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_310.PiuPeriodiColumn), dt760_310.PiuPeriodiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_310.PiuPeriodiColumn), value, dt760_310.PiuPeriodiColumn.ColumnName)
            End Set
        End Property
        Public Property CasiPar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_310.CasiParColumn), dt760_310.CasiParColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_310.CasiParColumn), value, dt760_310.CasiParColumn.ColumnName)
            End Set
        End Property
        Public Property NE11_EccImpNazc1() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc1Column), dt760_310.NE11_EccImpNazc1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE11_EccImpNazc1Column), value, dt760_310.NE11_EccImpNazc1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE11_EccImpNazc1(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc1Column), dt760_310.NE11_EccImpNazc1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE11_EccImpNazc2() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc2Column), dt760_310.NE11_EccImpNazc2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE11_EccImpNazc2Column), value, dt760_310.NE11_EccImpNazc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE11_EccImpNazc2(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc2Column), dt760_310.NE11_EccImpNazc2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE11_EccImpNazc3() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc3Column), dt760_310.NE11_EccImpNazc3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE11_EccImpNazc3Column), value, dt760_310.NE11_EccImpNazc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE11_EccImpNazc3(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc3Column), dt760_310.NE11_EccImpNazc3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE11_EccImpNazc4() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc4Column), dt760_310.NE11_EccImpNazc4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE11_EccImpNazc4Column), value, dt760_310.NE11_EccImpNazc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE11_EccImpNazc4(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc4Column), dt760_310.NE11_EccImpNazc4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE11_EccImpNazc5() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc5Column), dt760_310.NE11_EccImpNazc5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE11_EccImpNazc5Column), value, dt760_310.NE11_EccImpNazc5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE11_EccImpNazc5(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc5Column), dt760_310.NE11_EccImpNazc5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE11_EccImpNazc6() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc6Column), dt760_310.NE11_EccImpNazc6Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE11_EccImpNazc6Column), value, dt760_310.NE11_EccImpNazc6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE11_EccImpNazc6(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc6Column), dt760_310.NE11_EccImpNazc6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE11_EccImpNazc7() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc7Column), dt760_310.NE11_EccImpNazc7Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE11_EccImpNazc7Column), value, dt760_310.NE11_EccImpNazc7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE11_EccImpNazc7(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc7Column), dt760_310.NE11_EccImpNazc7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE11_EccImpNazc8() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc8Column), dt760_310.NE11_EccImpNazc8Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE11_EccImpNazc8Column), value, dt760_310.NE11_EccImpNazc8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE11_EccImpNazc8(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc8Column), dt760_310.NE11_EccImpNazc8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE11_EccImpNazc9() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc9Column), dt760_310.NE11_EccImpNazc9Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE11_EccImpNazc9Column), value, dt760_310.NE11_EccImpNazc9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE11_EccImpNazc9(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE11_EccImpNazc9Column), dt760_310.NE11_EccImpNazc9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE12_EccImpEstc1() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc1Column), dt760_310.NE12_EccImpEstc1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE12_EccImpEstc1Column), value, dt760_310.NE12_EccImpEstc1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE12_EccImpEstc1(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc1Column), dt760_310.NE12_EccImpEstc1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE12_EccImpEstc2() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc2Column), dt760_310.NE12_EccImpEstc2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE12_EccImpEstc2Column), value, dt760_310.NE12_EccImpEstc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE12_EccImpEstc2(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc2Column), dt760_310.NE12_EccImpEstc2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE12_EccImpEstc3() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc3Column), dt760_310.NE12_EccImpEstc3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE12_EccImpEstc3Column), value, dt760_310.NE12_EccImpEstc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE12_EccImpEstc3(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc3Column), dt760_310.NE12_EccImpEstc3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE12_EccImpEstc4() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc4Column), dt760_310.NE12_EccImpEstc4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE12_EccImpEstc4Column), value, dt760_310.NE12_EccImpEstc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE12_EccImpEstc4(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc4Column), dt760_310.NE12_EccImpEstc4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE12_EccImpEstc5() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc5Column), dt760_310.NE12_EccImpEstc5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE12_EccImpEstc5Column), value, dt760_310.NE12_EccImpEstc5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE12_EccImpEstc5(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc5Column), dt760_310.NE12_EccImpEstc5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE12_EccImpEstc6() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc6Column), dt760_310.NE12_EccImpEstc6Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE12_EccImpEstc6Column), value, dt760_310.NE12_EccImpEstc6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE12_EccImpEstc6(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc6Column), dt760_310.NE12_EccImpEstc6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE12_EccImpEstc7() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc7Column), dt760_310.NE12_EccImpEstc7Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE12_EccImpEstc7Column), value, dt760_310.NE12_EccImpEstc7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE12_EccImpEstc7(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc7Column), dt760_310.NE12_EccImpEstc7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE12_EccImpEstc8() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc8Column), dt760_310.NE12_EccImpEstc8Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE12_EccImpEstc8Column), value, dt760_310.NE12_EccImpEstc8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE12_EccImpEstc8(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc8Column), dt760_310.NE12_EccImpEstc8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE12_EccImpEstc9() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc9Column), dt760_310.NE12_EccImpEstc9Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE12_EccImpEstc9Column), value, dt760_310.NE12_EccImpEstc9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE12_EccImpEstc9(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE12_EccImpEstc9Column), dt760_310.NE12_EccImpEstc9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE13_ImpNazResc2() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE13_ImpNazResc2Column), dt760_310.NE13_ImpNazResc2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE13_ImpNazResc2Column), value, dt760_310.NE13_ImpNazResc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE13_ImpNazResc2(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE13_ImpNazResc2Column), dt760_310.NE13_ImpNazResc2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE13_ImpNazResc3() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE13_ImpNazResc3Column), dt760_310.NE13_ImpNazResc3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE13_ImpNazResc3Column), value, dt760_310.NE13_ImpNazResc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE13_ImpNazResc3(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE13_ImpNazResc3Column), dt760_310.NE13_ImpNazResc3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE13_ImpNazResc4() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE13_ImpNazResc4Column), dt760_310.NE13_ImpNazResc4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE13_ImpNazResc4Column), value, dt760_310.NE13_ImpNazResc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE13_ImpNazResc4(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE13_ImpNazResc4Column), dt760_310.NE13_ImpNazResc4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE13_ImpNazResc5() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE13_ImpNazResc5Column), dt760_310.NE13_ImpNazResc5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE13_ImpNazResc5Column), value, dt760_310.NE13_ImpNazResc5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE13_ImpNazResc5(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE13_ImpNazResc5Column), dt760_310.NE13_ImpNazResc5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE13_ImpNazResc6() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE13_ImpNazResc6Column), dt760_310.NE13_ImpNazResc6Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE13_ImpNazResc6Column), value, dt760_310.NE13_ImpNazResc6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE13_ImpNazResc6(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE13_ImpNazResc6Column), dt760_310.NE13_ImpNazResc6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE13_ImpNazResc7() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE13_ImpNazResc7Column), dt760_310.NE13_ImpNazResc7Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE13_ImpNazResc7Column), value, dt760_310.NE13_ImpNazResc7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE13_ImpNazResc7(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE13_ImpNazResc7Column), dt760_310.NE13_ImpNazResc7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE13_ImpNazResc8() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE13_ImpNazResc8Column), dt760_310.NE13_ImpNazResc8Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE13_ImpNazResc8Column), value, dt760_310.NE13_ImpNazResc8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE13_ImpNazResc8(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE13_ImpNazResc8Column), dt760_310.NE13_ImpNazResc8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE13_ImpNazResc9() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE13_ImpNazResc9Column), dt760_310.NE13_ImpNazResc9Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE13_ImpNazResc9Column), value, dt760_310.NE13_ImpNazResc9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE13_ImpNazResc9(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE13_ImpNazResc9Column), dt760_310.NE13_ImpNazResc9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE14_ImpEstResc2() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE14_ImpEstResc2Column), dt760_310.NE14_ImpEstResc2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE14_ImpEstResc2Column), value, dt760_310.NE14_ImpEstResc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE14_ImpEstResc2(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE14_ImpEstResc2Column), dt760_310.NE14_ImpEstResc2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE14_ImpEstResc3() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE14_ImpEstResc3Column), dt760_310.NE14_ImpEstResc3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE14_ImpEstResc3Column), value, dt760_310.NE14_ImpEstResc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE14_ImpEstResc3(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE14_ImpEstResc3Column), dt760_310.NE14_ImpEstResc3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE14_ImpEstResc4() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE14_ImpEstResc4Column), dt760_310.NE14_ImpEstResc4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE14_ImpEstResc4Column), value, dt760_310.NE14_ImpEstResc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE14_ImpEstResc4(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE14_ImpEstResc4Column), dt760_310.NE14_ImpEstResc4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE14_ImpEstResc5() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE14_ImpEstResc5Column), dt760_310.NE14_ImpEstResc5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE14_ImpEstResc5Column), value, dt760_310.NE14_ImpEstResc5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE14_ImpEstResc5(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE14_ImpEstResc5Column), dt760_310.NE14_ImpEstResc5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE14_ImpEstResc6() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE14_ImpEstResc6Column), dt760_310.NE14_ImpEstResc6Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE14_ImpEstResc6Column), value, dt760_310.NE14_ImpEstResc6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE14_ImpEstResc6(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE14_ImpEstResc6Column), dt760_310.NE14_ImpEstResc6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE14_ImpEstResc7() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE14_ImpEstResc7Column), dt760_310.NE14_ImpEstResc7Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE14_ImpEstResc7Column), value, dt760_310.NE14_ImpEstResc7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE14_ImpEstResc7(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE14_ImpEstResc7Column), dt760_310.NE14_ImpEstResc7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE14_ImpEstResc8() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE14_ImpEstResc8Column), dt760_310.NE14_ImpEstResc8Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE14_ImpEstResc8Column), value, dt760_310.NE14_ImpEstResc8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE14_ImpEstResc8(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE14_ImpEstResc8Column), dt760_310.NE14_ImpEstResc8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE14_ImpEstResc9() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE14_ImpEstResc9Column), dt760_310.NE14_ImpEstResc9Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE14_ImpEstResc9Column), value, dt760_310.NE14_ImpEstResc9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE14_ImpEstResc9(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE14_ImpEstResc9Column), dt760_310.NE14_ImpEstResc9Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE15_TotNaz() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE15_TotNazColumn), dt760_310.NE15_TotNazColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE15_TotNazColumn), value, dt760_310.NE15_TotNazColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE15_TotNaz(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE15_TotNazColumn), dt760_310.NE15_TotNazColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE15_TotEst() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE15_TotEstColumn), dt760_310.NE15_TotEstColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE15_TotEstColumn), value, dt760_310.NE15_TotEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE15_TotEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE15_TotEstColumn), dt760_310.NE15_TotEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE15_Cred() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE15_CredColumn), dt760_310.NE15_CredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE15_CredColumn), value, dt760_310.NE15_CredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE15_Cred(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE15_CredColumn), dt760_310.NE15_CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE15_Flag() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_310.NE15_FlagColumn), dt760_310.NE15_FlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dt760_310.NE15_FlagColumn), value, dt760_310.NE15_FlagColumn.ColumnName)
            End Set
        End Property
        Public Property NE15_ValRif() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE15_ValRifColumn), dt760_310.NE15_ValRifColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE15_ValRifColumn), value, dt760_310.NE15_ValRifColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE15_ValRif(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE15_ValRifColumn), dt760_310.NE15_ValRifColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NE15_QuoImpBranch() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE15_QuoImpBranchColumn), dt760_310.NE15_QuoImpBranchColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.NE15_QuoImpBranchColumn), value, dt760_310.NE15_QuoImpBranchColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NE15_QuoImpBranch(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.NE15_QuoImpBranchColumn), dt760_310.NE15_QuoImpBranchColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property EccImpNaz_IB() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.EccImpNaz_IBColumn), dt760_310.EccImpNaz_IBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.EccImpNaz_IBColumn), value, dt760_310.EccImpNaz_IBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccImpNaz_IB(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.EccImpNaz_IBColumn), dt760_310.EccImpNaz_IBColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property EccImpEst_IB() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.EccImpEst_IBColumn), dt760_310.EccImpEst_IBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Me(dt760_310.EccImpEst_IBColumn), value, dt760_310.EccImpEst_IBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccImpEst_IB(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_310.EccImpEst_IBColumn), dt760_310.EccImpEst_IBColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_310.Sys_NumArcColumn), dt760_310.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_310.Sys_NumArcColumn), value, dt760_310.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt760_310.Sys_IdentityColumn), dt760_310.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(dt760_310.Sys_IdentityColumn), value, dt760_310.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt760_310.Sys_NumDicColumn), dt760_310.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                MyBase.SetField(Me(dt760_310.Sys_NumDicColumn), value, dt760_310.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
