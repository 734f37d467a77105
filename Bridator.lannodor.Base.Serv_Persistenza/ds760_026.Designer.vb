Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_026
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_026")) Is Nothing) Then
                Me.Tables.Add(New _760_026DataTable(ds.Tables("760_026")))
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
        dt760_026 = CType(MyBase.Tables("760_026"), _760_026DataTable)
        If (Not (dt760_026) Is Nothing) Then
            dt760_026.InitVars()
        End If
    End Sub

    Private Sub InitClass()

        Me.DataSetName = "ds760_026"
        Me.EnforceConstraints = True
        dt760_026 = New _760_026DataTable
        MyBase.Tables.Add(dt760_026)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim objTable As DataTable
        For Each objTable In Tables
            If Object.Equals(objTable.GetType, objtype) Then
                Return objTable
            End If
        Next
        Return Nothing
    End Function

#Region "Accessor per le tabelle/viste principali"

#Region "760_026"
    Private dt760_026 As _760_026DataTable

    Public ReadOnly Property _760_026() As _760_026DataTable
        Get
            Return dt760_026
        End Get
    End Property

#End Region

#End Region

    Public Overrides Function Clone() As System.Data.DataSet
        Clone = MyBase.Clone
        CType(Clone, ds760_026).InitVars()
    End Function

#Region "DataTable 760_026"
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_026DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "Dichiarazione colonne"
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcKeyIdFab As DataColumn
        Private dcCodCom As DataColumn
        Private dcFlagLoc As DataColumn
        Private dcCateg As DataColumn
        Private dcR_Classe As DataColumn
        Private dcR_Sezione As DataColumn
        Private dcR_Foglio As DataColumn
        Private dcR_Numero As DataColumn
        Private dcR_SubAlt As DataColumn
        Private dcR_NumProt As DataColumn
        Private dcR_AnnoIci As DataColumn
        Private dcIdFab As DataColumn
        Private dcIdImmobile As DataColumn
        Private dcParticella As DataColumn
        Private dcRiporto As DataColumn
        Private dcCalc_B As DataColumn
        Private dcDatVarImm As DataColumn
        Private dcOraVarImm As DataColumn
        Private dcDatVarPoss As DataColumn
        Private dcOraVarPoss As DataColumn
        Private dcRendRiv As DataColumn
        Private dcRedEff As DataColumn
        Private dcSpeMan As DataColumn
        Private dcCalcRid As DataColumn
        Private dcComune As DataColumn
        Private dcComAltaDensAb As DataColumn
        Private dcIndir As DataColumn
        Private dcCap As DataColumn
        Private dcProv As DataColumn
        Private dcTitolo As DataColumn
        Private dcEsenIrpef As DataColumn
        Private dcStampaRed As DataColumn
        Private dcIntStor As DataColumn
        Private dcTerUrb As DataColumn
        Private dcAcquisto As DataColumn
        Private dcVendita As DataColumn
        Private dcAnnota As DataColumn
        Private dcTotCanoneStabUt3 As DataColumn
        Private dcTotCanoneStabUt8 As DataColumn
        Private dcImpSost As DataColumn
        Private dcReddNoOpzCed As DataColumn
        Private dcImpRegistro As DataColumn
        Private dcImpBollo As DataColumn
        Private dcVenezia As DataColumn
        Private dcImmobileSeq As DataColumn
        Private dcIdImmobileColl As DataColumn
        Private dcEseImuBar As DataColumn
        Private dcImmPor As DataColumn
        Private dcImmNoLocA As DataColumn
        Private dcImpon As DataColumn
        Private dcCedoSecca21 As DataColumn
        Private dcCedoSecca19 As DataColumn
        Private dcAbPrinc As DataColumn
        Private dcImmNoLoc As DataColumn
        Private dcAbPrincNoIMU As DataColumn
        Private dcPercRid As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region


        Friend Sub New()
            MyBase.New("760_026")

            InitClass()

            'Assegnamenti per versione compatta
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0

            'Assegnamenti per versione verbosa
            ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            'Assegnamenti per versione compatta
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0

            'Assegnamenti per versione verbosa
            ProgramNs = "lannodor"

        End Sub

        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcKeyIdFab = MyBase.Columns("KeyIdFab")
            dcCodCom = MyBase.Columns("CodCom")
            dcFlagLoc = MyBase.Columns("FlagLoc")
            dcCateg = MyBase.Columns("Categ")
            dcR_Classe = MyBase.Columns("R_Classe")
            dcR_Sezione = MyBase.Columns("R_Sezione")
            dcR_Foglio = MyBase.Columns("R_Foglio")
            dcR_Numero = MyBase.Columns("R_Numero")
            dcR_SubAlt = MyBase.Columns("R_SubAlt")
            dcR_NumProt = MyBase.Columns("R_NumProt")
            dcR_AnnoIci = MyBase.Columns("R_AnnoIci")
            dcIdFab = MyBase.Columns("IdFab")
            dcIdImmobile = MyBase.Columns("IdImmobile")
            dcParticella = MyBase.Columns("Particella")
            dcRiporto = MyBase.Columns("Riporto")
            dcCalc_B = MyBase.Columns("Calc_B")
            dcDatVarImm = MyBase.Columns("DatVarImm")
            dcOraVarImm = MyBase.Columns("OraVarImm")
            dcDatVarPoss = MyBase.Columns("DatVarPoss")
            dcOraVarPoss = MyBase.Columns("OraVarPoss")
            dcRendRiv = MyBase.Columns("RendRiv")
            dcRedEff = MyBase.Columns("RedEff")
            dcSpeMan = MyBase.Columns("SpeMan")
            dcCalcRid = MyBase.Columns("CalcRid")
            dcComune = MyBase.Columns("Comune")
            dcComAltaDensAb = MyBase.Columns("ComAltaDensAb")
            dcIndir = MyBase.Columns("Indir")
            dcCap = MyBase.Columns("Cap")
            dcProv = MyBase.Columns("Prov")
            dcTitolo = MyBase.Columns("Titolo")
            dcEsenIrpef = MyBase.Columns("EsenIrpef")
            dcStampaRed = MyBase.Columns("StampaRed")
            dcIntStor = MyBase.Columns("IntStor")
            dcTerUrb = MyBase.Columns("TerUrb")
            dcAcquisto = MyBase.Columns("Acquisto")
            dcVendita = MyBase.Columns("Vendita")
            dcAnnota = MyBase.Columns("Annota")
            dcTotCanoneStabUt3 = MyBase.Columns("TotCanoneStabUt3")
            dcTotCanoneStabUt8 = MyBase.Columns("TotCanoneStabUt8")
            dcImpSost = MyBase.Columns("ImpSost")
            dcReddNoOpzCed = MyBase.Columns("ReddNoOpzCed")
            dcImpRegistro = MyBase.Columns("ImpRegistro")
            dcImpBollo = MyBase.Columns("ImpBollo")
            dcVenezia = MyBase.Columns("Venezia")
            dcImmobileSeq = MyBase.Columns("ImmobileSeq")
            dcIdImmobileColl = MyBase.Columns("IdImmobileColl")
            dcEseImuBar = MyBase.Columns("EseImuBar")
            dcImmPor = MyBase.Columns("ImmPor")
            dcImmNoLocA = MyBase.Columns("ImmNoLocA")
            dcImpon = MyBase.Columns("Impon")
            dcCedoSecca21 = MyBase.Columns("CedoSecca21")
            dcCedoSecca19 = MyBase.Columns("CedoSecca19")
            dcAbPrinc = MyBase.Columns("AbPrinc")
            dcImmNoLoc = MyBase.Columns("ImmNoLoc")
            dcAbPrincNoIMU = MyBase.Columns("AbPrincNoIMU")
            dcPercRid = MyBase.Columns("PercRid")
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
            dcChiavePadre.ExtendedProperties.Add("PK", True) 'NOT LOCALIZABLE
            MyBase.Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True) 'NOT LOCALIZABLE
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True) 'NOT LOCALIZABLE
            MyBase.Columns.Add(dcChiaveMov)

            dcKeyIdFab = New DataColumn("KeyIdFab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyIdFab.MaxLength = 52
            dcKeyIdFab.ExtendedProperties.Add("PK", True) 'NOT LOCALIZABLE
            MyBase.Columns.Add(dcKeyIdFab)

            dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            dcCodCom.ExtendedProperties.Add("PK", True) 'NOT LOCALIZABLE
            MyBase.Columns.Add(dcCodCom)

            dcFlagLoc = New DataColumn("FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagLoc.MaxLength = 1
            dcFlagLoc.ExtendedProperties.Add("PK", True) 'NOT LOCALIZABLE
            MyBase.Columns.Add(dcFlagLoc)

            dcCateg = New DataColumn("Categ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCateg.MaxLength = 3
            dcCateg.ExtendedProperties.Add("PK", True) 'NOT LOCALIZABLE
            MyBase.Columns.Add(dcCateg)

            dcR_Classe = New DataColumn("R_Classe", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR_Classe.MaxLength = 2
            dcR_Classe.ExtendedProperties.Add("PK", True) 'NOT LOCALIZABLE
            MyBase.Columns.Add(dcR_Classe)

            dcR_Sezione = New DataColumn("R_Sezione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR_Sezione.MaxLength = 3
            dcR_Sezione.ExtendedProperties.Add("PK", True) 'NOT LOCALIZABLE
            MyBase.Columns.Add(dcR_Sezione)

            dcR_Foglio = New DataColumn("R_Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR_Foglio.MaxLength = 5
            dcR_Foglio.ExtendedProperties.Add("PK", True) 'NOT LOCALIZABLE
            MyBase.Columns.Add(dcR_Foglio)

            dcR_Numero = New DataColumn("R_Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR_Numero.MaxLength = 5
            dcR_Numero.ExtendedProperties.Add("PK", True) 'NOT LOCALIZABLE
            MyBase.Columns.Add(dcR_Numero)

            dcR_SubAlt = New DataColumn("R_SubAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR_SubAlt.MaxLength = 4
            dcR_SubAlt.ExtendedProperties.Add("PK", True) 'NOT LOCALIZABLE
            MyBase.Columns.Add(dcR_SubAlt)

            dcR_NumProt = New DataColumn("R_NumProt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR_NumProt.MaxLength = 10
            dcR_NumProt.ExtendedProperties.Add("PK", True) 'NOT LOCALIZABLE
            MyBase.Columns.Add(dcR_NumProt)

            dcR_AnnoIci = New DataColumn("R_AnnoIci", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcR_AnnoIci.MaxLength = 4
            dcR_AnnoIci.ExtendedProperties.Add("PK", True) 'NOT LOCALIZABLE
            MyBase.Columns.Add(dcR_AnnoIci)

            dcIdFab = New DataColumn("IdFab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIdFab.MaxLength = 4
            dcIdFab.ExtendedProperties.Add("PK", True) 'NOT LOCALIZABLE
            MyBase.Columns.Add(dcIdFab)

            dcIdImmobile = New DataColumn("IdImmobile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            dcIdImmobile.ExtendedProperties.Add("PK", True) 'NOT LOCALIZABLE
            MyBase.Columns.Add(dcIdImmobile)

            dcParticella = New DataColumn("Particella", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParticella.MaxLength = 7
            MyBase.Columns.Add(dcParticella)

            dcRiporto = New DataColumn("Riporto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRiporto)

            dcCalc_B = New DataColumn("Calc_B", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_B)

            dcDatVarImm = New DataColumn("DatVarImm", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVarImm.MaxLength = 8
            MyBase.Columns.Add(dcDatVarImm)

            dcOraVarImm = New DataColumn("OraVarImm", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVarImm.MaxLength = 6
            MyBase.Columns.Add(dcOraVarImm)

            dcDatVarPoss = New DataColumn("DatVarPoss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVarPoss.MaxLength = 8
            MyBase.Columns.Add(dcDatVarPoss)

            dcOraVarPoss = New DataColumn("OraVarPoss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVarPoss.MaxLength = 6
            MyBase.Columns.Add(dcOraVarPoss)

            dcRendRiv = New DataColumn("RendRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRendRiv)

            dcRedEff = New DataColumn("RedEff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRedEff)

            dcSpeMan = New DataColumn("SpeMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSpeMan)

            dcCalcRid = New DataColumn("CalcRid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcRid)

            dcComune = New DataColumn("Comune", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComune.MaxLength = 35
            dcComune.ExtendedProperties.Add("PK", True) 'NOT LOCALIZABLE
            MyBase.Columns.Add(dcComune)

            dcComAltaDensAb = New DataColumn("ComAltaDensAb", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComAltaDensAb.MaxLength = 1
            MyBase.Columns.Add(dcComAltaDensAb)

            dcIndir = New DataColumn("Indir", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIndir.MaxLength = 36
            MyBase.Columns.Add(dcIndir)

            dcCap = New DataColumn("Cap", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCap.MaxLength = 5
            MyBase.Columns.Add(dcCap)

            dcProv = New DataColumn("Prov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProv.MaxLength = 2
            MyBase.Columns.Add(dcProv)

            dcTitolo = New DataColumn("Titolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTitolo)

            dcEsenIrpef = New DataColumn("EsenIrpef", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEsenIrpef.MaxLength = 1
            MyBase.Columns.Add(dcEsenIrpef)

            dcStampaRed = New DataColumn("StampaRed", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcStampaRed)

            dcIntStor = New DataColumn("IntStor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIntStor.MaxLength = 1
            MyBase.Columns.Add(dcIntStor)

            dcTerUrb = New DataColumn("TerUrb", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTerUrb)

            dcAcquisto = New DataColumn("Acquisto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAcquisto.MaxLength = 8
            MyBase.Columns.Add(dcAcquisto)

            dcVendita = New DataColumn("Vendita", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVendita.MaxLength = 8
            MyBase.Columns.Add(dcVendita)

            dcAnnota = New DataColumn("Annota", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnnota.MaxLength = 17
            MyBase.Columns.Add(dcAnnota)

            dcTotCanoneStabUt3 = New DataColumn("TotCanoneStabUt3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCanoneStabUt3)

            dcTotCanoneStabUt8 = New DataColumn("TotCanoneStabUt8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotCanoneStabUt8)

            dcImpSost = New DataColumn("ImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpSost)

            dcReddNoOpzCed = New DataColumn("ReddNoOpzCed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcReddNoOpzCed)

            dcImpRegistro = New DataColumn("ImpRegistro", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpRegistro)

            dcImpBollo = New DataColumn("ImpBollo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpBollo)

            dcVenezia = New DataColumn("Venezia", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVenezia.MaxLength = 1
            MyBase.Columns.Add(dcVenezia)

            dcImmobileSeq = New DataColumn("ImmobileSeq", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcImmobileSeq.MaxLength = 1
            MyBase.Columns.Add(dcImmobileSeq)

            dcIdImmobileColl = New DataColumn("IdImmobileColl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIdImmobileColl)

            dcEseImuBar = New DataColumn("EseImuBar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEseImuBar.MaxLength = 1
            MyBase.Columns.Add(dcEseImuBar)

            dcImmPor = New DataColumn("ImmPor", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImmPor)

            dcImmNoLocA = New DataColumn("ImmNoLocA", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImmNoLocA)

            dcImpon = New DataColumn("Impon", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpon)

            dcCedoSecca21 = New DataColumn("CedoSecca21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCedoSecca21)

            dcCedoSecca19 = New DataColumn("CedoSecca19", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCedoSecca19)

            dcAbPrinc = New DataColumn("AbPrinc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAbPrinc)

            dcImmNoLoc = New DataColumn("ImmNoLoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImmNoLoc)

            dcAbPrincNoIMU = New DataColumn("AbPrincNoIMU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAbPrincNoIMU)

            dcPercRid = New DataColumn("PercRid", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcPercRid)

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

            Constraints.Add(New UniqueConstraint("Uqc760_026", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

        End Sub

#Region "Accessor per le colonne"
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

        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property KeyIdFabColumn() As System.Data.DataColumn
            Get
                Return dcKeyIdFab
            End Get
        End Property

        Public ReadOnly Property CodComColumn() As System.Data.DataColumn
            Get
                Return dcCodCom
            End Get
        End Property

        Public ReadOnly Property FlagLocColumn() As System.Data.DataColumn
            Get
                Return dcFlagLoc
            End Get
        End Property

        Public ReadOnly Property CategColumn() As System.Data.DataColumn
            Get
                Return dcCateg
            End Get
        End Property

        Public ReadOnly Property R_ClasseColumn() As System.Data.DataColumn
            Get
                Return dcR_Classe
            End Get
        End Property

        Public ReadOnly Property R_SezioneColumn() As System.Data.DataColumn
            Get
                Return dcR_Sezione
            End Get
        End Property

        Public ReadOnly Property R_FoglioColumn() As System.Data.DataColumn
            Get
                Return dcR_Foglio
            End Get
        End Property

        Public ReadOnly Property R_NumeroColumn() As System.Data.DataColumn
            Get
                Return dcR_Numero
            End Get
        End Property

        Public ReadOnly Property R_SubAltColumn() As System.Data.DataColumn
            Get
                Return dcR_SubAlt
            End Get
        End Property

        Public ReadOnly Property R_NumProtColumn() As System.Data.DataColumn
            Get
                Return dcR_NumProt
            End Get
        End Property

        Public ReadOnly Property R_AnnoIciColumn() As System.Data.DataColumn
            Get
                Return dcR_AnnoIci
            End Get
        End Property

        Public ReadOnly Property IdFabColumn() As System.Data.DataColumn
            Get
                Return dcIdFab
            End Get
        End Property

        Public ReadOnly Property IdImmobileColumn() As System.Data.DataColumn
            Get
                Return dcIdImmobile
            End Get
        End Property

        Public ReadOnly Property ParticellaColumn() As System.Data.DataColumn
            Get
                Return dcParticella
            End Get
        End Property

        Public ReadOnly Property RiportoColumn() As System.Data.DataColumn
            Get
                Return dcRiporto
            End Get
        End Property

        Public ReadOnly Property Calc_BColumn() As System.Data.DataColumn
            Get
                Return dcCalc_B
            End Get
        End Property

        Public ReadOnly Property DatVarImmColumn() As System.Data.DataColumn
            Get
                Return dcDatVarImm
            End Get
        End Property

        Public ReadOnly Property OraVarImmColumn() As System.Data.DataColumn
            Get
                Return dcOraVarImm
            End Get
        End Property

        Public ReadOnly Property DatVarPossColumn() As System.Data.DataColumn
            Get
                Return dcDatVarPoss
            End Get
        End Property

        Public ReadOnly Property OraVarPossColumn() As System.Data.DataColumn
            Get
                Return dcOraVarPoss
            End Get
        End Property

        Public ReadOnly Property RendRivColumn() As System.Data.DataColumn
            Get
                Return dcRendRiv
            End Get
        End Property

        Public ReadOnly Property RedEffColumn() As System.Data.DataColumn
            Get
                Return dcRedEff
            End Get
        End Property

        Public ReadOnly Property SpeManColumn() As System.Data.DataColumn
            Get
                Return dcSpeMan
            End Get
        End Property

        Public ReadOnly Property CalcRidColumn() As System.Data.DataColumn
            Get
                Return dcCalcRid
            End Get
        End Property

        Public ReadOnly Property ComuneColumn() As System.Data.DataColumn
            Get
                Return dcComune
            End Get
        End Property

        Public ReadOnly Property ComAltaDensAbColumn() As System.Data.DataColumn
            Get
                Return dcComAltaDensAb
            End Get
        End Property

        Public ReadOnly Property IndirColumn() As System.Data.DataColumn
            Get
                Return dcIndir
            End Get
        End Property

        Public ReadOnly Property CapColumn() As System.Data.DataColumn
            Get
                Return dcCap
            End Get
        End Property

        Public ReadOnly Property ProvColumn() As System.Data.DataColumn
            Get
                Return dcProv
            End Get
        End Property

        Public ReadOnly Property TitoloColumn() As System.Data.DataColumn
            Get
                Return dcTitolo
            End Get
        End Property

        Public ReadOnly Property EsenIrpefColumn() As System.Data.DataColumn
            Get
                Return dcEsenIrpef
            End Get
        End Property

        Public ReadOnly Property StampaRedColumn() As System.Data.DataColumn
            Get
                Return dcStampaRed
            End Get
        End Property

        Public ReadOnly Property IntStorColumn() As System.Data.DataColumn
            Get
                Return dcIntStor
            End Get
        End Property

        Public ReadOnly Property TerUrbColumn() As System.Data.DataColumn
            Get
                Return dcTerUrb
            End Get
        End Property

        Public ReadOnly Property AcquistoColumn() As System.Data.DataColumn
            Get
                Return dcAcquisto
            End Get
        End Property

        Public ReadOnly Property VenditaColumn() As System.Data.DataColumn
            Get
                Return dcVendita
            End Get
        End Property

        Public ReadOnly Property AnnotaColumn() As System.Data.DataColumn
            Get
                Return dcAnnota
            End Get
        End Property

        Public ReadOnly Property TotCanoneStabUt3Column() As System.Data.DataColumn
            Get
                Return dcTotCanoneStabUt3
            End Get
        End Property

        Public ReadOnly Property TotCanoneStabUt8Column() As System.Data.DataColumn
            Get
                Return dcTotCanoneStabUt8
            End Get
        End Property

        Public ReadOnly Property ImpSostColumn() As System.Data.DataColumn
            Get
                Return dcImpSost
            End Get
        End Property

        Public ReadOnly Property ReddNoOpzCedColumn() As System.Data.DataColumn
            Get
                Return dcReddNoOpzCed
            End Get
        End Property

        Public ReadOnly Property ImpRegistroColumn() As System.Data.DataColumn
            Get
                Return dcImpRegistro
            End Get
        End Property

        Public ReadOnly Property ImpBolloColumn() As System.Data.DataColumn
            Get
                Return dcImpBollo
            End Get
        End Property

        Public ReadOnly Property VeneziaColumn() As System.Data.DataColumn
            Get
                Return dcVenezia
            End Get
        End Property

        Public ReadOnly Property ImmobileSeqColumn() As System.Data.DataColumn
            Get
                Return dcImmobileSeq
            End Get
        End Property

        Public ReadOnly Property IdImmobileCollColumn() As System.Data.DataColumn
            Get
                Return dcIdImmobileColl
            End Get
        End Property

        Public ReadOnly Property EseImuBarColumn() As System.Data.DataColumn
            Get
                Return dcEseImuBar
            End Get
        End Property

        Public ReadOnly Property ImmPorColumn() As System.Data.DataColumn
            Get
                Return dcImmPor
            End Get
        End Property

        Public ReadOnly Property ImmNoLocAColumn() As System.Data.DataColumn
            Get
                Return dcImmNoLocA
            End Get
        End Property

        Public ReadOnly Property ImponColumn() As System.Data.DataColumn
            Get
                Return dcImpon
            End Get
        End Property

        Public ReadOnly Property CedoSecca21Column() As System.Data.DataColumn
            Get
                Return dcCedoSecca21
            End Get
        End Property

        Public ReadOnly Property CedoSecca19Column() As System.Data.DataColumn
            Get
                Return dcCedoSecca19
            End Get
        End Property

        Public ReadOnly Property AbPrincColumn() As System.Data.DataColumn
            Get
                Return dcAbPrinc
            End Get
        End Property

        Public ReadOnly Property ImmNoLocColumn() As System.Data.DataColumn
            Get
                Return dcImmNoLoc
            End Get
        End Property

        Public ReadOnly Property AbPrincNoIMUColumn() As System.Data.DataColumn
            Get
                Return dcAbPrincNoIMU
            End Get
        End Property

        Public ReadOnly Property PercRidColumn() As System.Data.DataColumn
            Get
                Return dcPercRid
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

#End Region


        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_026Row
            Get
                Return CType(Rows(index), _760_026Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Clone = MyBase.Clone
            CType(Clone, _760_026DataTable).InitVars()
        End Function


        Public Function New_760_026Row() As _760_026Row
            New_760_026Row = CType(NewRow, _760_026Row)
        End Function

        Public Sub Remove_760_026Row(ByVal row As _760_026Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_026Row(ByVal row As _760_026Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_026Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_026Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_026Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_026Row)
        End Function

    End Class


#End Region

#Region "Datarow 760_026"
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_026Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_026 As _760_026DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_026 = CType(Me.Table, _760_026DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_026.FLAGColumn), Me.dt760_026.FLAGColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.FLAGColumn), value, Me.dt760_026.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_026.DatVarColumn), Me.dt760_026.DatVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.DatVarColumn), value, Me.dt760_026.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_026.OraVarColumn), Me.dt760_026.OraVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.OraVarColumn), value, Me.dt760_026.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_026.FlagEditColumn), Me.dt760_026.FlagEditColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.FlagEditColumn), value, Me.dt760_026.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_026.ChiavePadreColumn), Me.dt760_026.ChiavePadreColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.ChiavePadreColumn), value, Me.dt760_026.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_026.ChiaveCustomColumn), Me.dt760_026.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.ChiaveCustomColumn), value, Me.dt760_026.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_026.ChiaveMovColumn), Me.dt760_026.ChiaveMovColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.ChiaveMovColumn), value, Me.dt760_026.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property KeyIdFab() As String
            Get
                Return GetFieldString(Me(dt760_026.KeyIdFabColumn), Me.dt760_026.KeyIdFabColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.KeyIdFabColumn), value, Me.dt760_026.KeyIdFabColumn.ColumnName)
            End Set
        End Property

        Public Property CodCom() As String
            Get
                Return GetFieldString(Me(dt760_026.CodComColumn), Me.dt760_026.CodComColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.CodComColumn), value, Me.dt760_026.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property FlagLoc() As String
            Get
                Return GetFieldString(Me(dt760_026.FlagLocColumn), Me.dt760_026.FlagLocColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.FlagLocColumn), value, Me.dt760_026.FlagLocColumn.ColumnName)
            End Set
        End Property

        Public Property Categ() As String
            Get
                Return GetFieldString(Me(dt760_026.CategColumn), Me.dt760_026.CategColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.CategColumn), value, Me.dt760_026.CategColumn.ColumnName)
            End Set
        End Property

        Public Property R_Classe() As String
            Get
                Return GetFieldString(Me(dt760_026.R_ClasseColumn), Me.dt760_026.R_ClasseColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.R_ClasseColumn), value, Me.dt760_026.R_ClasseColumn.ColumnName)
            End Set
        End Property

        Public Property R_Sezione() As String
            Get
                Return GetFieldString(Me(dt760_026.R_SezioneColumn), Me.dt760_026.R_SezioneColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.R_SezioneColumn), value, Me.dt760_026.R_SezioneColumn.ColumnName)
            End Set
        End Property

        Public Property R_Foglio() As String
            Get
                Return GetFieldString(Me(dt760_026.R_FoglioColumn), Me.dt760_026.R_FoglioColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.R_FoglioColumn), value, Me.dt760_026.R_FoglioColumn.ColumnName)
            End Set
        End Property

        Public Property R_Numero() As String
            Get
                Return GetFieldString(Me(dt760_026.R_NumeroColumn), Me.dt760_026.R_NumeroColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.R_NumeroColumn), value, Me.dt760_026.R_NumeroColumn.ColumnName)
            End Set
        End Property

        Public Property R_SubAlt() As String
            Get
                Return GetFieldString(Me(dt760_026.R_SubAltColumn), Me.dt760_026.R_SubAltColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.R_SubAltColumn), value, Me.dt760_026.R_SubAltColumn.ColumnName)
            End Set
        End Property

        Public Property R_NumProt() As String
            Get
                Return GetFieldString(Me(dt760_026.R_NumProtColumn), Me.dt760_026.R_NumProtColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.R_NumProtColumn), value, Me.dt760_026.R_NumProtColumn.ColumnName)
            End Set
        End Property

        Public Property R_AnnoIci() As String
            Get
                Return GetFieldString(Me(dt760_026.R_AnnoIciColumn), Me.dt760_026.R_AnnoIciColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.R_AnnoIciColumn), value, Me.dt760_026.R_AnnoIciColumn.ColumnName)
            End Set
        End Property

        Public Property IdFab() As String
            Get
                Return GetFieldString(Me(dt760_026.IdFabColumn), Me.dt760_026.IdFabColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.IdFabColumn), value, Me.dt760_026.IdFabColumn.ColumnName)
            End Set
        End Property

        Public Property IdImmobile() As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.IdImmobileColumn), Me.dt760_026.IdImmobileColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.IdImmobileColumn), value, Me.dt760_026.IdImmobileColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IdImmobile(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.IdImmobileColumn), Me.dt760_026.IdImmobileColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Particella() As String
            Get
                Return GetFieldString(Me(dt760_026.ParticellaColumn), Me.dt760_026.ParticellaColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.ParticellaColumn), value, Me.dt760_026.ParticellaColumn.ColumnName)
            End Set
        End Property

        Public Property Riporto() As Int16
            Get
                Return GetFieldInt16(Me(dt760_026.RiportoColumn), Me.dt760_026.RiportoColumn.ColumnName)
            End Get
            Set
                If "0|1|2".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Riporto della tabella 760_026", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt760_026.RiportoColumn), value, Me.dt760_026.RiportoColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_B() As Int16
            Get
                Return GetFieldInt16(Me(dt760_026.Calc_BColumn), Me.dt760_026.Calc_BColumn.ColumnName)
            End Get
            Set
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_B della tabella 760_026", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt760_026.Calc_BColumn), value, Me.dt760_026.Calc_BColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarImm() As String
            Get
                Return GetFieldString(Me(dt760_026.DatVarImmColumn), Me.dt760_026.DatVarImmColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.DatVarImmColumn), value, Me.dt760_026.DatVarImmColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarImm() As String
            Get
                Return GetFieldString(Me(dt760_026.OraVarImmColumn), Me.dt760_026.OraVarImmColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.OraVarImmColumn), value, Me.dt760_026.OraVarImmColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarPoss() As String
            Get
                Return GetFieldString(Me(dt760_026.DatVarPossColumn), Me.dt760_026.DatVarPossColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.DatVarPossColumn), value, Me.dt760_026.DatVarPossColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarPoss() As String
            Get
                Return GetFieldString(Me(dt760_026.OraVarPossColumn), Me.dt760_026.OraVarPossColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.OraVarPossColumn), value, Me.dt760_026.OraVarPossColumn.ColumnName)
            End Set
        End Property

        Public Property RendRiv() As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.RendRivColumn), Me.dt760_026.RendRivColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.RendRivColumn), value, Me.dt760_026.RendRivColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RendRiv(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.RendRivColumn), Me.dt760_026.RendRivColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedEff() As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.RedEffColumn), Me.dt760_026.RedEffColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.RedEffColumn), value, Me.dt760_026.RedEffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedEff(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.RedEffColumn), Me.dt760_026.RedEffColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SpeMan() As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.SpeManColumn), Me.dt760_026.SpeManColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.SpeManColumn), value, Me.dt760_026.SpeManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeMan(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.SpeManColumn), Me.dt760_026.SpeManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcRid() As Int16
            Get
                Return GetFieldInt16(Me(dt760_026.CalcRidColumn), Me.dt760_026.CalcRidColumn.ColumnName)
            End Get
            Set
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcRid della tabella 760_026", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt760_026.CalcRidColumn), value, Me.dt760_026.CalcRidColumn.ColumnName)
            End Set
        End Property

        Public Property Comune() As String
            Get
                Return GetFieldString(Me(dt760_026.ComuneColumn), Me.dt760_026.ComuneColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.ComuneColumn), value, Me.dt760_026.ComuneColumn.ColumnName)
            End Set
        End Property

        Public Property ComAltaDensAb() As String
            Get
                Return GetFieldString(Me(dt760_026.ComAltaDensAbColumn), Me.dt760_026.ComAltaDensAbColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.ComAltaDensAbColumn), value, Me.dt760_026.ComAltaDensAbColumn.ColumnName)
            End Set
        End Property

        Public Property Indir() As String
            Get
                Return GetFieldString(Me(dt760_026.IndirColumn), Me.dt760_026.IndirColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.IndirColumn), value, Me.dt760_026.IndirColumn.ColumnName)
            End Set
        End Property

        Public Property Cap() As String
            Get
                Return GetFieldString(Me(dt760_026.CapColumn), Me.dt760_026.CapColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.CapColumn), value, Me.dt760_026.CapColumn.ColumnName)
            End Set
        End Property

        Public Property Prov() As String
            Get
                Return GetFieldString(Me(dt760_026.ProvColumn), Me.dt760_026.ProvColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.ProvColumn), value, Me.dt760_026.ProvColumn.ColumnName)
            End Set
        End Property

        Public Property Titolo() As Int16
            Get
                Return GetFieldInt16(Me(dt760_026.TitoloColumn), Me.dt760_026.TitoloColumn.ColumnName)
            End Get
            Set
                If "0|1|2|3|4".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Titolo della tabella 760_026", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt760_026.TitoloColumn), value, Me.dt760_026.TitoloColumn.ColumnName)
            End Set
        End Property

        Public Property EsenIrpef() As String
            Get
                Return GetFieldString(Me(dt760_026.EsenIrpefColumn), Me.dt760_026.EsenIrpefColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.EsenIrpefColumn), value, Me.dt760_026.EsenIrpefColumn.ColumnName)
            End Set
        End Property

        Public Property StampaRed() As Int16
            Get
                Return GetFieldInt16(Me(dt760_026.StampaRedColumn), Me.dt760_026.StampaRedColumn.ColumnName)
            End Get
            Set
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StampaRed della tabella 760_026", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt760_026.StampaRedColumn), value, Me.dt760_026.StampaRedColumn.ColumnName)
            End Set
        End Property

        Public Property IntStor() As String
            Get
                Return GetFieldString(Me(dt760_026.IntStorColumn), Me.dt760_026.IntStorColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.IntStorColumn), value, Me.dt760_026.IntStorColumn.ColumnName)
            End Set
        End Property

        Public Property TerUrb() As Int16
            Get
                Return GetFieldInt16(Me(dt760_026.TerUrbColumn), Me.dt760_026.TerUrbColumn.ColumnName)
            End Get
            Set
                If "0|1|2".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TerUrb della tabella 760_026", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt760_026.TerUrbColumn), value, Me.dt760_026.TerUrbColumn.ColumnName)
            End Set
        End Property

        Public Property Acquisto() As String
            Get
                Return GetFieldString(Me(dt760_026.AcquistoColumn), Me.dt760_026.AcquistoColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.AcquistoColumn), value, Me.dt760_026.AcquistoColumn.ColumnName)
            End Set
        End Property

        Public Property Vendita() As String
            Get
                Return GetFieldString(Me(dt760_026.VenditaColumn), Me.dt760_026.VenditaColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.VenditaColumn), value, Me.dt760_026.VenditaColumn.ColumnName)
            End Set
        End Property

        Public Property Annota() As String
            Get
                Return GetFieldString(Me(dt760_026.AnnotaColumn), Me.dt760_026.AnnotaColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.AnnotaColumn), value, Me.dt760_026.AnnotaColumn.ColumnName)
            End Set
        End Property

        Public Property TotCanoneStabUt3() As Decimal
            Get
                Return GetFieldDec("", Me(dt760_026.TotCanoneStabUt3Column), Me.dt760_026.TotCanoneStabUt3Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.TotCanoneStabUt3Column), value, Me.dt760_026.TotCanoneStabUt3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCanoneStabUt3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec("", Me(dt760_026.TotCanoneStabUt3Column), Me.dt760_026.TotCanoneStabUt3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCanoneStabUt8() As Decimal
            Get
                Return GetFieldDec("", Me(dt760_026.TotCanoneStabUt8Column), Me.dt760_026.TotCanoneStabUt8Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.TotCanoneStabUt8Column), value, Me.dt760_026.TotCanoneStabUt8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCanoneStabUt8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec("", Me(dt760_026.TotCanoneStabUt8Column), Me.dt760_026.TotCanoneStabUt8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSost() As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.ImpSostColumn), Me.dt760_026.ImpSostColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.ImpSostColumn), value, Me.dt760_026.ImpSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSost(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.ImpSostColumn), Me.dt760_026.ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddNoOpzCed() As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.ReddNoOpzCedColumn), Me.dt760_026.ReddNoOpzCedColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.ReddNoOpzCedColumn), value, Me.dt760_026.ReddNoOpzCedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddNoOpzCed(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.ReddNoOpzCedColumn), Me.dt760_026.ReddNoOpzCedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpRegistro() As Decimal
            Get
                Return GetFieldDec("", Me(dt760_026.ImpRegistroColumn), Me.dt760_026.ImpRegistroColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.ImpRegistroColumn), value, Me.dt760_026.ImpRegistroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpRegistro(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec("", Me(dt760_026.ImpRegistroColumn), Me.dt760_026.ImpRegistroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpBollo() As Decimal
            Get
                Return GetFieldDec("", Me(dt760_026.ImpBolloColumn), Me.dt760_026.ImpBolloColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.ImpBolloColumn), value, Me.dt760_026.ImpBolloColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpBollo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec("", Me(dt760_026.ImpBolloColumn), Me.dt760_026.ImpBolloColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Venezia() As String
            Get
                Return GetFieldString(Me(dt760_026.VeneziaColumn), Me.dt760_026.VeneziaColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.VeneziaColumn), value, Me.dt760_026.VeneziaColumn.ColumnName)
            End Set
        End Property

        Public Property ImmobileSeq() As String
            Get
                Return GetFieldString(Me(dt760_026.ImmobileSeqColumn), Me.dt760_026.ImmobileSeqColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.ImmobileSeqColumn), value, Me.dt760_026.ImmobileSeqColumn.ColumnName)
            End Set
        End Property

        Public Property IdImmobileColl() As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.IdImmobileCollColumn), Me.dt760_026.IdImmobileCollColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.IdImmobileCollColumn), value, Me.dt760_026.IdImmobileCollColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IdImmobileColl(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.IdImmobileCollColumn), Me.dt760_026.IdImmobileCollColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EseImuBar() As String
            Get
                Return GetFieldString(Me(dt760_026.EseImuBarColumn), Me.dt760_026.EseImuBarColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.EseImuBarColumn), value, Me.dt760_026.EseImuBarColumn.ColumnName)
            End Set
        End Property

        Public Property ImmPor() As Int16
            Get
                Return GetFieldInt16(Me(dt760_026.ImmPorColumn), Me.dt760_026.ImmPorColumn.ColumnName)
            End Get
            Set
                If "0|1|2".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ImmPor della tabella 760_026", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt760_026.ImmPorColumn), value, Me.dt760_026.ImmPorColumn.ColumnName)
            End Set
        End Property

        Public Property ImmNoLocA() As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.ImmNoLocAColumn), Me.dt760_026.ImmNoLocAColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.ImmNoLocAColumn), value, Me.dt760_026.ImmNoLocAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImmNoLocA(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.ImmNoLocAColumn), Me.dt760_026.ImmNoLocAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Impon() As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.ImponColumn), Me.dt760_026.ImponColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.ImponColumn), value, Me.dt760_026.ImponColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Impon(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.ImponColumn), Me.dt760_026.ImponColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CedoSecca21() As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.CedoSecca21Column), Me.dt760_026.CedoSecca21Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.CedoSecca21Column), value, Me.dt760_026.CedoSecca21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CedoSecca21(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.CedoSecca21Column), Me.dt760_026.CedoSecca21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CedoSecca19() As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.CedoSecca19Column), Me.dt760_026.CedoSecca19Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.CedoSecca19Column), value, Me.dt760_026.CedoSecca19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CedoSecca19(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.CedoSecca19Column), Me.dt760_026.CedoSecca19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AbPrinc() As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.AbPrincColumn), Me.dt760_026.AbPrincColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.AbPrincColumn), value, Me.dt760_026.AbPrincColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AbPrinc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.AbPrincColumn), Me.dt760_026.AbPrincColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImmNoLoc() As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.ImmNoLocColumn), Me.dt760_026.ImmNoLocColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.ImmNoLocColumn), value, Me.dt760_026.ImmNoLocColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImmNoLoc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.ImmNoLocColumn), Me.dt760_026.ImmNoLocColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AbPrincNoIMU() As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.AbPrincNoIMUColumn), Me.dt760_026.AbPrincNoIMUColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.AbPrincNoIMUColumn), value, Me.dt760_026.AbPrincNoIMUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AbPrincNoIMU(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldInt64("", Me(dt760_026.AbPrincNoIMUColumn), Me.dt760_026.AbPrincNoIMUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PercRid() As Int16
            Get
                Return GetFieldInt16(Me(dt760_026.PercRidColumn), Me.dt760_026.PercRidColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.PercRidColumn), value, Me.dt760_026.PercRidColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_026.Sys_NumArcColumn), Me.dt760_026.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.Sys_NumArcColumn), value, Me.dt760_026.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt32(Me(dt760_026.Sys_IdentityColumn), Me.dt760_026.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.Sys_IdentityColumn), value, Me.dt760_026.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt32(Me(dt760_026.Sys_NumDicColumn), Me.dt760_026.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_026.Sys_NumDicColumn), value, Me.dt760_026.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class


#End Region

End Class
