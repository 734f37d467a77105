Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_105
  Inherits DataSetBase


  Private dt760_105 As _760_105DataTable

  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  'Requested by SerializableAttribute.
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not (strSchema Is Nothing) Then
      Dim ds As New DataSet
      Dim reader As System.Xml.XmlReader = New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema))
      ds.ReadXmlSchema(reader)

      If Not (ds.Tables("760_105") Is Nothing) Then
        tables.Add(New _760_105DataTable(ds.Tables("760_105")))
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
    dt760_105 = CType(tables("760_105"), _760_105DataTable)
    If Not dt760_105 Is Nothing Then
      dt760_105.InitVars()
    End If
  End Sub

  Private Sub InitClass()
    DataSetName = "ds760_105"
    EnforceConstraints = True
    dt760_105 = New _760_105DataTable
    tables.Add(dt760_105)
  End Sub

  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    Dim dt As DataTable
    For Each dt In Tables
      If dt.GetType.Equals(objtype) Then
        Return dt
      End If
    Next

    Return Nothing
  End Function

  Public ReadOnly Property _760_105() As _760_105DataTable
    Get
      Return dt760_105
    End Get
  End Property

  Public Overrides Function Clone() As DataSet
    Dim cln As ds760_105 = CType(MyBase.Clone, ds760_105)
    cln.InitVars()
    Return cln
  End Function

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_105DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcKeyCodFis As DataColumn
    Private dcCodAna As DataColumn
    Private dcDatVarCar As DataColumn
    Private dcOraVarCar As DataColumn
    Private dcDatVarAna As DataColumn
    Private dcOraVarAna As DataColumn
    Private dcSoggNonAnag As DataColumn
    Private dcCodFis As DataColumn
    Private dcCogDen As DataColumn
    Private dcNome As DataColumn
    Private dcDatNas As DataColumn
    Private dcCodComNas As DataColumn
    Private dcComNas As DataColumn
    Private dcProNas As DataColumn
    Private dcPerDal As DataColumn
    Private dcPerAl As DataColumn
    Private dcQuota As DataColumn
    Private dcSoggIVS As DataColumn
    Private dcCategIVS As DataColumn
    Private dcCodAzINPS As DataColumn
    Private dcCodSede As DataColumn
    Private dcSedeINPS As DataColumn
    Private dcCodiceINPS As DataColumn
    Private dcReddImp As DataColumn
    Private dcQuosocio As DataColumn
    Private dcCalcolo As DataColumn
    Private dcCreaFro740 As DataColumn
    Private dcCodComRes As DataColumn
    Private dcComRes As DataColumn
    Private dcProRes As DataColumn
    Private dcIndRes As DataColumn
    Private dcCapRes As DataColumn
    Private dcSesso As DataColumn
    Private dcPref As DataColumn
    Private dcTel As DataColumn
    Private dcCalcMesiDa As DataColumn
    Private dcMesiDa As DataColumn
    Private dcCalcMesiA As DataColumn
    Private dcMesiA As DataColumn
    Private dcQuotaRagg As DataColumn
    Private dcRagSoc As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    Friend Sub New()
      MyBase.New("760_105")
      InitClass()
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    Friend Sub InitVars()
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadre = MyBase.Columns("ChiavePadre")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcKeyCodFis = MyBase.Columns("KeyCodFis")
      dcCodAna = MyBase.Columns("CodAna")
      dcDatVarCar = MyBase.Columns("DatVarCar")
      dcOraVarCar = MyBase.Columns("OraVarCar")
      dcDatVarAna = MyBase.Columns("DatVarAna")
      dcOraVarAna = MyBase.Columns("OraVarAna")
      dcSoggNonAnag = MyBase.Columns("SoggNonAnag")
      dcCodFis = MyBase.Columns("CodFis")
      dcCogDen = MyBase.Columns("CogDen")
      dcNome = MyBase.Columns("Nome")
      dcDatNas = MyBase.Columns("DatNas")
      dcCodComNas = MyBase.Columns("CodComNas")
      dcComNas = MyBase.Columns("ComNas")
      dcProNas = MyBase.Columns("ProNas")
      dcPerDal = MyBase.Columns("PerDal")
      dcPerAl = MyBase.Columns("PerAl")
      dcQuota = MyBase.Columns("Quota")
      dcSoggIVS = MyBase.Columns("SoggIVS")
      dcCategIVS = MyBase.Columns("CategIVS")
      dcCodAzINPS = MyBase.Columns("CodAzINPS")
      dcCodSede = MyBase.Columns("CodSede")
      dcSedeINPS = MyBase.Columns("SedeINPS")
      dcCodiceINPS = MyBase.Columns("CodiceINPS")
      dcReddImp = MyBase.Columns("ReddImp")
      dcQuosocio = MyBase.Columns("Quosocio")
      dcCalcolo = MyBase.Columns("Calcolo")
      dcCreaFro740 = MyBase.Columns("CreaFro740")
      dcCodComRes = MyBase.Columns("CodComRes")
      dcComRes = MyBase.Columns("ComRes")
      dcProRes = MyBase.Columns("ProRes")
      dcIndRes = MyBase.Columns("IndRes")
      dcCapRes = MyBase.Columns("CapRes")
      dcSesso = MyBase.Columns("Sesso")
      dcPref = MyBase.Columns("Pref")
      dcTel = MyBase.Columns("Tel")
      dcCalcMesiDa = MyBase.Columns("CalcMesiDa")
      dcMesiDa = MyBase.Columns("MesiDa")
      dcCalcMesiA = MyBase.Columns("CalcMesiA")
      dcMesiA = MyBase.Columns("MesiA")
      dcQuotaRagg = MyBase.Columns("QuotaRagg")
      dcRagSoc = MyBase.Columns("RagSoc")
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
      dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadre.MaxLength = 4
      dcChiavePadre.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadre)
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)
      dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcKeyCodFis.MaxLength = 16
      dcKeyCodFis.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcKeyCodFis)
      dcCodAna = New DataColumn("CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodAna.MaxLength = 12
      dcCodAna.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcCodAna)
      dcDatVarCar = New DataColumn("DatVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVarCar.MaxLength = 8
      MyBase.Columns.Add(dcDatVarCar)
      dcOraVarCar = New DataColumn("OraVarCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVarCar.MaxLength = 6
      MyBase.Columns.Add(dcOraVarCar)
      dcDatVarAna = New DataColumn("DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVarAna.MaxLength = 8
      MyBase.Columns.Add(dcDatVarAna)
      dcOraVarAna = New DataColumn("OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVarAna.MaxLength = 6
      MyBase.Columns.Add(dcOraVarAna)
      dcSoggNonAnag = New DataColumn("SoggNonAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSoggNonAnag.MaxLength = 1
      MyBase.Columns.Add(dcSoggNonAnag)
      dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodFis.MaxLength = 16
      MyBase.Columns.Add(dcCodFis)
      dcCogDen = New DataColumn("CogDen", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCogDen.MaxLength = 38
      MyBase.Columns.Add(dcCogDen)
      dcNome = New DataColumn("Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcNome.MaxLength = 20
      MyBase.Columns.Add(dcNome)
      dcDatNas = New DataColumn("DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatNas.MaxLength = 8
      MyBase.Columns.Add(dcDatNas)
      dcCodComNas = New DataColumn("CodComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodComNas.MaxLength = 4
      MyBase.Columns.Add(dcCodComNas)
      dcComNas = New DataColumn("ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcComNas.MaxLength = 28
      MyBase.Columns.Add(dcComNas)
      dcProNas = New DataColumn("ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcProNas.MaxLength = 2
      MyBase.Columns.Add(dcProNas)
      dcPerDal = New DataColumn("PerDal", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcPerDal.MaxLength = 8
      MyBase.Columns.Add(dcPerDal)
      dcPerAl = New DataColumn("PerAl", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcPerAl.MaxLength = 8
      MyBase.Columns.Add(dcPerAl)
      dcQuota = New DataColumn("Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcQuota)
      dcSoggIVS = New DataColumn("SoggIVS", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSoggIVS.MaxLength = 1
      MyBase.Columns.Add(dcSoggIVS)
      dcCategIVS = New DataColumn("CategIVS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCategIVS)
      dcCodAzINPS = New DataColumn("CodAzINPS", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodAzINPS.MaxLength = 10
      dcCodAzINPS.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcCodAzINPS)
      dcCodSede = New DataColumn("CodSede", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodSede.MaxLength = 4
      dcCodSede.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcCodSede)
      dcSedeINPS = New DataColumn("SedeINPS", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSedeINPS.MaxLength = 20
      MyBase.Columns.Add(dcSedeINPS)
      dcCodiceINPS = New DataColumn("CodiceINPS", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodiceINPS.MaxLength = 17
      MyBase.Columns.Add(dcCodiceINPS)
      dcReddImp = New DataColumn("ReddImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcReddImp)
      dcQuosocio = New DataColumn("Quosocio", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcQuosocio)
      dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCalcolo)
      dcCreaFro740 = New DataColumn("CreaFro740", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCreaFro740)
      dcCodComRes = New DataColumn("CodComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodComRes.MaxLength = 4
      MyBase.Columns.Add(dcCodComRes)
      dcComRes = New DataColumn("ComRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcComRes.MaxLength = 28
      MyBase.Columns.Add(dcComRes)
      dcProRes = New DataColumn("ProRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcProRes.MaxLength = 2
      MyBase.Columns.Add(dcProRes)
      dcIndRes = New DataColumn("IndRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcIndRes.MaxLength = 30
      MyBase.Columns.Add(dcIndRes)
      dcCapRes = New DataColumn("CapRes", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCapRes.MaxLength = 5
      MyBase.Columns.Add(dcCapRes)
      dcSesso = New DataColumn("Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSesso.MaxLength = 1
      MyBase.Columns.Add(dcSesso)
      dcPref = New DataColumn("Pref", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcPref.MaxLength = 4
      MyBase.Columns.Add(dcPref)
      dcTel = New DataColumn("Tel", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTel.MaxLength = 10
      MyBase.Columns.Add(dcTel)
      dcCalcMesiDa = New DataColumn("CalcMesiDa", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCalcMesiDa)
      dcMesiDa = New DataColumn("MesiDa", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcMesiDa.MaxLength = 2
      MyBase.Columns.Add(dcMesiDa)
      dcCalcMesiA = New DataColumn("CalcMesiA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCalcMesiA)
      dcMesiA = New DataColumn("MesiA", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcMesiA.MaxLength = 2
      MyBase.Columns.Add(dcMesiA)
      dcQuotaRagg = New DataColumn("QuotaRagg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcQuotaRagg)
      dcRagSoc = New DataColumn("RagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcRagSoc.MaxLength = 40
      MyBase.Columns.Add(dcRagSoc)

      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)

      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)

      Constraints.Add(New UniqueConstraint("Uqc760_105", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

    Public ReadOnly Property ChiavePadreColumn() As DataColumn
      Get
        Return dcChiavePadre
      End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return dcChiaveCustom
      End Get
    End Property

    Public ReadOnly Property KeyCodFisColumn() As DataColumn
      Get
        Return dcKeyCodFis
      End Get
    End Property

    Public ReadOnly Property CodAnaColumn() As DataColumn
      Get
        Return dcCodAna
      End Get
    End Property

    Public ReadOnly Property DatVarCarColumn() As DataColumn
      Get
        Return dcDatVarCar
      End Get
    End Property

    Public ReadOnly Property OraVarCarColumn() As DataColumn
      Get
        Return dcOraVarCar
      End Get
    End Property

    Public ReadOnly Property DatVarAnaColumn() As DataColumn
      Get
        Return dcDatVarAna
      End Get
    End Property

    Public ReadOnly Property OraVarAnaColumn() As DataColumn
      Get
        Return dcOraVarAna
      End Get
    End Property

    Public ReadOnly Property SoggNonAnagColumn() As DataColumn
      Get
        Return dcSoggNonAnag
      End Get
    End Property

    Public ReadOnly Property CodFisColumn() As DataColumn
      Get
        Return dcCodFis
      End Get
    End Property

    Public ReadOnly Property CogDenColumn() As DataColumn
      Get
        Return dcCogDen
      End Get
    End Property

    Public ReadOnly Property NomeColumn() As DataColumn
      Get
        Return dcNome
      End Get
    End Property

    Public ReadOnly Property DatNasColumn() As DataColumn
      Get
        Return dcDatNas
      End Get
    End Property

    Public ReadOnly Property CodComNasColumn() As DataColumn
      Get
        Return dcCodComNas
      End Get
    End Property

    Public ReadOnly Property ComNasColumn() As DataColumn
      Get
        Return dcComNas
      End Get
    End Property

    Public ReadOnly Property ProNasColumn() As DataColumn
      Get
        Return dcProNas
      End Get
    End Property

    Public ReadOnly Property PerDalColumn() As DataColumn
      Get
        Return dcPerDal
      End Get
    End Property

    Public ReadOnly Property PerAlColumn() As DataColumn
      Get
        Return dcPerAl
      End Get
    End Property

    Public ReadOnly Property QuotaColumn() As DataColumn
      Get
        Return dcQuota
      End Get
    End Property

    Public ReadOnly Property SoggIVSColumn() As DataColumn
      Get
        Return dcSoggIVS
      End Get
    End Property

    Public ReadOnly Property CategIVSColumn() As DataColumn
      Get
        Return dcCategIVS
      End Get
    End Property

    Public ReadOnly Property CodAzINPSColumn() As DataColumn
      Get
        Return dcCodAzINPS
      End Get
    End Property

    Public ReadOnly Property CodSedeColumn() As DataColumn
      Get
        Return dcCodSede
      End Get
    End Property

    Public ReadOnly Property SedeINPSColumn() As DataColumn
      Get
        Return dcSedeINPS
      End Get
    End Property

    Public ReadOnly Property CodiceINPSColumn() As DataColumn
      Get
        Return dcCodiceINPS
      End Get
    End Property

    Public ReadOnly Property ReddImpColumn() As DataColumn
      Get
        Return dcReddImp
      End Get
    End Property

    Public ReadOnly Property QuosocioColumn() As DataColumn
      Get
        Return dcQuosocio
      End Get
    End Property

    Public ReadOnly Property CalcoloColumn() As DataColumn
      Get
        Return dcCalcolo
      End Get
    End Property

    Public ReadOnly Property CreaFro740Column() As DataColumn
      Get
        Return dcCreaFro740
      End Get
    End Property

    Public ReadOnly Property CodComResColumn() As DataColumn
      Get
        Return dcCodComRes
      End Get
    End Property

    Public ReadOnly Property ComResColumn() As DataColumn
      Get
        Return dcComRes
      End Get
    End Property

    Public ReadOnly Property ProResColumn() As DataColumn
      Get
        Return dcProRes
      End Get
    End Property

    Public ReadOnly Property IndResColumn() As DataColumn
      Get
        Return dcIndRes
      End Get
    End Property

    Public ReadOnly Property CapResColumn() As DataColumn
      Get
        Return dcCapRes
      End Get
    End Property

    Public ReadOnly Property SessoColumn() As DataColumn
      Get
        Return dcSesso
      End Get
    End Property

    Public ReadOnly Property PrefColumn() As DataColumn
      Get
        Return dcPref
      End Get
    End Property

    Public ReadOnly Property TelColumn() As DataColumn
      Get
        Return dcTel
      End Get
    End Property

    Public ReadOnly Property CalcMesiDaColumn() As DataColumn
      Get
        Return dcCalcMesiDa
      End Get
    End Property

    Public ReadOnly Property MesiDaColumn() As DataColumn
      Get
        Return dcMesiDa
      End Get
    End Property

    Public ReadOnly Property CalcMesiAColumn() As DataColumn
      Get
        Return dcCalcMesiA
      End Get
    End Property

    Public ReadOnly Property MesiAColumn() As DataColumn
      Get
        Return dcMesiA
      End Get
    End Property

    Public ReadOnly Property QuotaRaggColumn() As DataColumn
      Get
        Return dcQuotaRagg
      End Get
    End Property

    Public ReadOnly Property RagSocColumn() As DataColumn
      Get
        Return dcRagSoc
      End Get
    End Property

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


    Public ReadOnly Property Count() As Int32
      Get
        Return Rows.Count
      End Get
    End Property

    Default Public ReadOnly Property Item(ByVal index As Integer) As _760_105Row
      Get
        Return CType(Rows(index), _760_105Row)
      End Get
    End Property

    Public Overrides Function Clone() As DataTable
      Dim cln As _760_105DataTable = CType(MyBase.Clone(), _760_105DataTable)
      cln.InitVars()
      Return cln
    End Function

    Public Function New_760_105Row() As _760_105Row
      Return CType(NewRow(), _760_105Row)
    End Function

    Public Sub Remove_760_105Row(ByVal row As _760_105Row)
      Rows.Remove(row)
    End Sub

    Public Sub Add_760_105Row(ByVal row As _760_105Row)
      Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As System.Data.DataRow
      Return New _760_105Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_105Row)
    End Function

    Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_105Row
      Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_105Row)
    End Function

  End Class

  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_105Row
    Inherits DataRowBase

    Private dt760_105 As _760_105DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      dt760_105 = CType(Table, _760_105DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        Return GetFieldString(Me(dt760_105.FLAGColumn), dt760_105.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.FLAGColumn), Value, dt760_105.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(dt760_105.DatVarColumn), dt760_105.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.DatVarColumn), Value, dt760_105.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(dt760_105.OraVarColumn), dt760_105.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.OraVarColumn), Value, dt760_105.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(dt760_105.FlagEditColumn), dt760_105.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.FlagEditColumn), Value, dt760_105.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadre() As String
      Get
        Return GetFieldString(Me(dt760_105.ChiavePadreColumn), dt760_105.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.ChiavePadreColumn), Value, dt760_105.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(dt760_105.ChiaveCustomColumn), dt760_105.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.ChiaveCustomColumn), Value, dt760_105.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property KeyCodFis() As String
      Get
        Return GetFieldString(Me(dt760_105.KeyCodFisColumn), dt760_105.KeyCodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.KeyCodFisColumn), Value, dt760_105.KeyCodFisColumn.ColumnName)
      End Set
    End Property

    Public Property CodAna() As String
      Get
        Return GetFieldString(Me(dt760_105.CodAnaColumn), dt760_105.CodAnaColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.CodAnaColumn), Value, dt760_105.CodAnaColumn.ColumnName)
      End Set
    End Property

    Public Property DatVarCar() As String
      Get
        Return GetFieldString(Me(dt760_105.DatVarCarColumn), dt760_105.DatVarCarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.DatVarCarColumn), Value, dt760_105.DatVarCarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVarCar() As String
      Get
        Return GetFieldString(Me(dt760_105.OraVarCarColumn), dt760_105.OraVarCarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.OraVarCarColumn), Value, dt760_105.OraVarCarColumn.ColumnName)
      End Set
    End Property

    Public Property DatVarAna() As String
      Get
        Return GetFieldString(Me(dt760_105.DatVarAnaColumn), dt760_105.DatVarAnaColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.DatVarAnaColumn), Value, dt760_105.DatVarAnaColumn.ColumnName)
      End Set
    End Property

    Public Property OraVarAna() As String
      Get
        Return GetFieldString(Me(dt760_105.OraVarAnaColumn), dt760_105.OraVarAnaColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.OraVarAnaColumn), Value, dt760_105.OraVarAnaColumn.ColumnName)
      End Set
    End Property

    Public Property SoggNonAnag() As String
      Get
        Return GetFieldString(Me(dt760_105.SoggNonAnagColumn), dt760_105.SoggNonAnagColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.SoggNonAnagColumn), Value, dt760_105.SoggNonAnagColumn.ColumnName)
      End Set
    End Property

    Public Property CodFis() As String
      Get
        Return GetFieldString(Me(dt760_105.CodFisColumn), dt760_105.CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.CodFisColumn), Value, dt760_105.CodFisColumn.ColumnName)
      End Set
    End Property

    Public Property CogDen() As String
      Get
        Return GetFieldString(Me(dt760_105.CogDenColumn), dt760_105.CogDenColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.CogDenColumn), Value, dt760_105.CogDenColumn.ColumnName)
      End Set
    End Property

    Public Property Nome() As String
      Get
        Return GetFieldString(Me(dt760_105.NomeColumn), dt760_105.NomeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.NomeColumn), Value, dt760_105.NomeColumn.ColumnName)
      End Set
    End Property

    Public Property DatNas() As String
      Get
        Return GetFieldString(Me(dt760_105.DatNasColumn), dt760_105.DatNasColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.DatNasColumn), Value, dt760_105.DatNasColumn.ColumnName)
      End Set
    End Property

    Public Property CodComNas() As String
      Get
        Return GetFieldString(Me(dt760_105.CodComNasColumn), dt760_105.CodComNasColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.CodComNasColumn), Value, dt760_105.CodComNasColumn.ColumnName)
      End Set
    End Property

    Public Property ComNas() As String
      Get
        Return GetFieldString(Me(dt760_105.ComNasColumn), dt760_105.ComNasColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.ComNasColumn), Value, dt760_105.ComNasColumn.ColumnName)
      End Set
    End Property

    Public Property ProNas() As String
      Get
        Return GetFieldString(Me(dt760_105.ProNasColumn), dt760_105.ProNasColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.ProNasColumn), Value, dt760_105.ProNasColumn.ColumnName)
      End Set
    End Property

    Public Property PerDal() As String
      Get
        Return GetFieldString(Me(dt760_105.PerDalColumn), dt760_105.PerDalColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.PerDalColumn), Value, dt760_105.PerDalColumn.ColumnName)
      End Set
    End Property

    Public Property PerAl() As String
      Get
        Return GetFieldString(Me(dt760_105.PerAlColumn), dt760_105.PerAlColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.PerAlColumn), Value, dt760_105.PerAlColumn.ColumnName)
      End Set
    End Property

    Public Property Quota() As Decimal
      Get
        Return GetFieldDec(Me(dt760_105.QuotaColumn), dt760_105.QuotaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_105.QuotaColumn), Value, dt760_105.QuotaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Quota(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_105.QuotaColumn), dt760_105.QuotaColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property SoggIVS() As String
      Get
        Return GetFieldString(Me(dt760_105.SoggIVSColumn), dt760_105.SoggIVSColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.SoggIVSColumn), Value, dt760_105.SoggIVSColumn.ColumnName)
      End Set
    End Property

    Public Property CategIVS() As Int16
      Get
        Return GetFieldShort(Me(dt760_105.CategIVSColumn), dt760_105.CategIVSColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        If ("0|1|2|3|4|5|6".Contains(Value.ToString) = False) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CategIVS della tabella 760_105", Value.ToString))
        Else
          SetField(Me(dt760_105.CategIVSColumn), Value, dt760_105.CategIVSColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property CodAzINPS() As String
      Get
        Return GetFieldString(Me(dt760_105.CodAzINPSColumn), dt760_105.CodAzINPSColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.CodAzINPSColumn), Value, dt760_105.CodAzINPSColumn.ColumnName)
      End Set
    End Property

    Public Property CodSede() As String
      Get
        Return GetFieldString(Me(dt760_105.CodSedeColumn), dt760_105.CodSedeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.CodSedeColumn), Value, dt760_105.CodSedeColumn.ColumnName)
      End Set
    End Property

    Public Property SedeINPS() As String
      Get
        Return GetFieldString(Me(dt760_105.SedeINPSColumn), dt760_105.SedeINPSColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.SedeINPSColumn), Value, dt760_105.SedeINPSColumn.ColumnName)
      End Set
    End Property

    Public Property CodiceINPS() As String
      Get
        Return GetFieldString(Me(dt760_105.CodiceINPSColumn), dt760_105.CodiceINPSColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.CodiceINPSColumn), Value, dt760_105.CodiceINPSColumn.ColumnName)
      End Set
    End Property

    Public Property ReddImp() As Int64
      Get
        Return GetFieldlong(Me(dt760_105.ReddImpColumn), dt760_105.ReddImpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_105.ReddImpColumn), Value, dt760_105.ReddImpColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ReddImp(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_105.ReddImpColumn), dt760_105.ReddImpColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Quosocio() As Int64
      Get
        Return GetFieldlong(Me(dt760_105.QuosocioColumn), dt760_105.QuosocioColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_105.QuosocioColumn), Value, dt760_105.QuosocioColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Quosocio(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_105.QuosocioColumn), dt760_105.QuosocioColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Calcolo() As Int16
      Get
        Return GetFieldShort(Me(dt760_105.CalcoloColumn), dt760_105.CalcoloColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        If ("0|1".Contains(Value.ToString) = False) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_105", Value.ToString))
        Else
          SetField(Me(dt760_105.CalcoloColumn), Value, dt760_105.CalcoloColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property CreaFro740() As Int16
      Get
        Return GetFieldShort(Me(dt760_105.CreaFro740Column), dt760_105.CreaFro740Column.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        If ("0|1".Contains(Value.ToString) = False) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CreaFro740 della tabella 760_105", Value.ToString))
        Else
          SetField(Me(dt760_105.CreaFro740Column), Value, dt760_105.CreaFro740Column.ColumnName)
        End If
      End Set
    End Property

    Public Property CodComRes() As String
      Get
        Return GetFieldString(Me(dt760_105.CodComResColumn), dt760_105.CodComResColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.CodComResColumn), Value, dt760_105.CodComResColumn.ColumnName)
      End Set
    End Property

    Public Property ComRes() As String
      Get
        Return GetFieldString(Me(dt760_105.ComResColumn), dt760_105.ComResColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.ComResColumn), Value, dt760_105.ComResColumn.ColumnName)
      End Set
    End Property

    Public Property ProRes() As String
      Get
        Return GetFieldString(Me(dt760_105.ProResColumn), dt760_105.ProResColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.ProResColumn), Value, dt760_105.ProResColumn.ColumnName)
      End Set
    End Property

    Public Property IndRes() As String
      Get
        Return GetFieldString(Me(dt760_105.IndResColumn), dt760_105.IndResColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.IndResColumn), Value, dt760_105.IndResColumn.ColumnName)
      End Set
    End Property

    Public Property CapRes() As String
      Get
        Return GetFieldString(Me(dt760_105.CapResColumn), dt760_105.CapResColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.CapResColumn), Value, dt760_105.CapResColumn.ColumnName)
      End Set
    End Property

    Public Property Sesso() As String
      Get
        Return GetFieldString(Me(dt760_105.SessoColumn), dt760_105.SessoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        If Value IsNot Nothing AndAlso (" |M|F".Split("|"c).Contains(Value.ToString) = False) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso della tabella 760_105", Value.ToString))
        Else
          SetField(Me(dt760_105.SessoColumn), Value, dt760_105.SessoColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property Pref() As String
      Get
        Return GetFieldString(Me(dt760_105.PrefColumn), dt760_105.PrefColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.PrefColumn), Value, dt760_105.PrefColumn.ColumnName)
      End Set
    End Property

    Public Property Tel() As String
      Get
        Return GetFieldString(Me(dt760_105.TelColumn), dt760_105.TelColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.TelColumn), Value, dt760_105.TelColumn.ColumnName)
      End Set
    End Property

    Public Property CalcMesiDa() As Int16
      Get
        Return GetFieldShort(Me(dt760_105.CalcMesiDaColumn), dt760_105.CalcMesiDaColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_105.CalcMesiDaColumn), Value, dt760_105.CalcMesiDaColumn.ColumnName)
      End Set
    End Property

    Public Property MesiDa() As String
      Get
        Return GetFieldString(Me(dt760_105.MesiDaColumn), dt760_105.MesiDaColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.MesiDaColumn), Value, dt760_105.MesiDaColumn.ColumnName)
      End Set
    End Property

    Public Property CalcMesiA() As Int16
      Get
        Return GetFieldShort(Me(dt760_105.CalcMesiAColumn), dt760_105.CalcMesiAColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        SetField(Me(dt760_105.CalcMesiAColumn), Value, dt760_105.CalcMesiAColumn.ColumnName)
      End Set
    End Property

    Public Property MesiA() As String
      Get
        Return GetFieldString(Me(dt760_105.MesiAColumn), dt760_105.MesiAColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.MesiAColumn), Value, dt760_105.MesiAColumn.ColumnName)
      End Set
    End Property

    Public Property QuotaRagg() As Int64
      Get
        Return GetFieldlong(Me(dt760_105.QuotaRaggColumn), dt760_105.QuotaRaggColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_105.QuotaRaggColumn), Value, dt760_105.QuotaRaggColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property QuotaRagg(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_105.QuotaRaggColumn), dt760_105.QuotaRaggColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property RagSoc() As String
      Get
        Return GetFieldString(Me(dt760_105.RagSocColumn), dt760_105.RagSocColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.RagSocColumn), Value, dt760_105.RagSocColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me(dt760_105.Sys_NumArcColumn), dt760_105.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_105.Sys_NumArcColumn), Value, dt760_105.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_Identity() As Int32
      Get
        Return GetFieldInt(Me(dt760_105.Sys_IdentityColumn), dt760_105.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        SetField(Me(dt760_105.Sys_IdentityColumn), Value, dt760_105.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumDic() As Int32
      Get
        Return GetFieldInt(Me(dt760_105.Sys_NumDicColumn), dt760_105.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        SetField(Me(dt760_105.Sys_NumDicColumn), Value, dt760_105.Sys_NumDicColumn.ColumnName)
      End Set
    End Property


  End Class

End Class
