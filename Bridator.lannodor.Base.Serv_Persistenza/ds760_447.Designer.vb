Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),
 DebuggerStepThrough()> _
Public Class ds760_447
    Inherits DataSetBase
    Private dt760_447 As _760_447DataTable
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_447")) Is Nothing) Then
                Tables.Add(New _760_447DataTable(ds.Tables("760_447")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt760_447 = CType(Tables("760_447"), _760_447DataTable)
        If Not dt760_447 Is Nothing Then dt760_447.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_447"
        Me.EnforceConstraints = True
        dt760_447 = New _760_447DataTable()
        Tables.Add(dt760_447)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each tbl As DataTable In Tables
            If (tbl.GetType.Equals(objtype)) Then Return tbl
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_447() As _760_447DataTable
        Get
            Return dt760_447
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_447 = CType(MyBase.Clone, ds760_447)
        cln.InitVars()
        Return cln
    End Function


    <DebuggerStepThrough()> Public Class _760_447DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcTerrPrec As DataColumn
        Private dcRedDom As DataColumn
        Private dcTitolo As DataColumn
        Private dcRedAgr As DataColumn
        Private dcGiorni As DataColumn
        Private dcQuota As DataColumn
        Private dcAffitto As DataColumn
        Private dcCasiPar As DataColumn
        Private dcTotREseImu As DataColumn
        Private dcColtDir As DataColumn
        Private dcTotRDom As DataColumn
        Private dcTotRImpDom As DataColumn
        Private dcTotRImpEseIMU As DataColumn
        Private dcTotReddDomImp As DataColumn
        Private dcDomNoImp As DataColumn
        Private dcTotRAgr As DataColumn
        Private dcTotRImpAgr As DataColumn
        Private dcTotRNoImpAgr As DataColumn
        Private dcTotFondNoImp As DataColumn
        Private dcTotRImpDom_R As DataColumn
        Private dcTotRImpEseIMU_R As DataColumn
        Private dcTotReddDomImp_R As DataColumn
        Private dcTotRImpAgr_R As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_447")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiavePadreMov = Columns("ChiavePadreMov")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcTerrPrec = Columns("TerrPrec")
            dcRedDom = Columns("RedDom")
            dcTitolo = Columns("Titolo")
            dcRedAgr = Columns("RedAgr")
            dcGiorni = Columns("Giorni")
            dcQuota = Columns("Quota")
            dcAffitto = Columns("Affitto")
            dcCasiPar = Columns("CasiPar")
            dcTotREseImu = Columns("TotREseImu")
            dcColtDir = Columns("ColtDir")
            dcTotRDom = Columns("TotRDom")
            dcTotRImpDom = Columns("TotRImpDom")
            dcTotRImpEseIMU = Columns("TotRImpEseIMU")
            dcTotReddDomImp = Columns("TotReddDomImp")
            dcDomNoImp = Columns("DomNoImp")
            dcTotRAgr = Columns("TotRAgr")
            dcTotRImpAgr = Columns("TotRImpAgr")
            dcTotRNoImpAgr = Columns("TotRNoImpAgr")
            dcTotFondNoImp = Columns("TotFondNoImp")
            dcTotRImpDom_R = Columns("TotRImpDom_R")
            dcTotRImpEseIMU_R = Columns("TotRImpEseIMU_R")
            dcTotReddDomImp_R = Columns("TotReddDomImp_R")
            dcTotRImpAgr_R = Columns("TotRImpAgr_R")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")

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

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)

            dcTerrPrec = New DataColumn("TerrPrec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTerrPrec.MaxLength = 1
            Columns.Add(dcTerrPrec)

            dcRedDom = New DataColumn("RedDom", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRedDom)

            dcTitolo = New DataColumn("Titolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTitolo)

            dcRedAgr = New DataColumn("RedAgr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcRedAgr)

            dcGiorni = New DataColumn("Giorni", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcGiorni)

            dcQuota = New DataColumn("Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQuota)

            dcAffitto = New DataColumn("Affitto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAffitto)

            dcCasiPar = New DataColumn("CasiPar", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCasiPar)

            dcTotREseImu = New DataColumn("TotREseImu", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTotREseImu.MaxLength = 1
            Columns.Add(dcTotREseImu)

            dcColtDir = New DataColumn("ColtDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcColtDir.MaxLength = 1
            Columns.Add(dcColtDir)

            dcTotRDom = New DataColumn("TotRDom", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotRDom)

            dcTotRImpDom = New DataColumn("TotRImpDom", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotRImpDom)

            dcTotRImpEseIMU = New DataColumn("TotRImpEseIMU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotRImpEseIMU)

            dcTotReddDomImp = New DataColumn("TotReddDomImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotReddDomImp)

            dcDomNoImp = New DataColumn("DomNoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDomNoImp)

            dcTotRAgr = New DataColumn("TotRAgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotRAgr)

            dcTotRImpAgr = New DataColumn("TotRImpAgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotRImpAgr)

            dcTotRNoImpAgr = New DataColumn("TotRNoImpAgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotRNoImpAgr)

            dcTotFondNoImp = New DataColumn("TotFondNoImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotFondNoImp)

            dcTotRImpDom_R = New DataColumn("TotRImpDom_R", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotRImpDom_R)

            dcTotRImpEseIMU_R = New DataColumn("TotRImpEseIMU_R", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotRImpEseIMU_R)

            dcTotReddDomImp_R = New DataColumn("TotReddDomImp_R", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotReddDomImp_R)

            dcTotRImpAgr_R = New DataColumn("TotRImpAgr_R", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotRImpAgr_R)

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

            Me.Constraints.Add(New UniqueConstraint("Uqc760_447", New DataColumn() { _
                                                                                                dcChiavePadreDic, _
                                                                                                dcChiavePadreCustom, _
                                                                                                dcChiavePadreMov, _
                                                                                                dcChiaveCustom, _
                                                                                                dcChiaveMov, _
                                                                                                dcSys_NumArc _
                                                                                             }, True))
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

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return dcChiavePadreMov
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property TerrPrecColumn() As DataColumn
            Get
                Return dcTerrPrec
            End Get
        End Property

        Public ReadOnly Property RedDomColumn() As DataColumn
            Get
                Return dcRedDom
            End Get
        End Property

        Public ReadOnly Property TitoloColumn() As DataColumn
            Get
                Return dcTitolo
            End Get
        End Property

        Public ReadOnly Property RedAgrColumn() As DataColumn
            Get
                Return dcRedAgr
            End Get
        End Property

        Public ReadOnly Property GiorniColumn() As DataColumn
            Get
                Return dcGiorni
            End Get
        End Property

        Public ReadOnly Property QuotaColumn() As DataColumn
            Get
                Return dcQuota
            End Get
        End Property

        Public ReadOnly Property AffittoColumn() As DataColumn
            Get
                Return dcAffitto
            End Get
        End Property

        Public ReadOnly Property CasiParColumn() As DataColumn
            Get
                Return dcCasiPar
            End Get
        End Property

        Public ReadOnly Property TotREseImuColumn() As DataColumn
            Get
                Return dcTotREseImu
            End Get
        End Property

        Public ReadOnly Property ColtDirColumn() As DataColumn
            Get
                Return dcColtDir
            End Get
        End Property

        Public ReadOnly Property TotRDomColumn() As DataColumn
            Get
                Return dcTotRDom
            End Get
        End Property

        Public ReadOnly Property TotRImpDomColumn() As DataColumn
            Get
                Return dcTotRImpDom
            End Get
        End Property

        Public ReadOnly Property TotRImpEseIMUColumn() As DataColumn
            Get
                Return dcTotRImpEseIMU
            End Get
        End Property

        Public ReadOnly Property TotReddDomImpColumn() As DataColumn
            Get
                Return dcTotReddDomImp
            End Get
        End Property

        Public ReadOnly Property DomNoImpColumn() As DataColumn
            Get
                Return dcDomNoImp
            End Get
        End Property

        Public ReadOnly Property TotRAgrColumn() As DataColumn
            Get
                Return dcTotRAgr
            End Get
        End Property

        Public ReadOnly Property TotRImpAgrColumn() As DataColumn
            Get
                Return dcTotRImpAgr
            End Get
        End Property

        Public ReadOnly Property TotRNoImpAgrColumn() As DataColumn
            Get
                Return dcTotRNoImpAgr
            End Get
        End Property

        Public ReadOnly Property TotFondNoImpColumn() As DataColumn
            Get
                Return dcTotFondNoImp
            End Get
        End Property

        Public ReadOnly Property TotRImpDom_RColumn() As DataColumn
            Get
                Return dcTotRImpDom_R
            End Get
        End Property

        Public ReadOnly Property TotRImpEseIMU_RColumn() As DataColumn
            Get
                Return dcTotRImpEseIMU_R
            End Get
        End Property

        Public ReadOnly Property TotReddDomImp_RColumn() As DataColumn
            Get
                Return dcTotReddDomImp_R
            End Get
        End Property

        Public ReadOnly Property TotRImpAgr_RColumn() As DataColumn
            Get
                Return dcTotRImpAgr_R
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_447Row
            Get
                Return Rows(index)
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_447DataTable = CType(MyBase.Clone(), _760_447DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_447Row() As _760_447Row
            Return CType(NewRow(), _760_447Row)
        End Function

        Public Sub Remove_760_447Row(ByVal row As _760_447Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_447Row(ByVal row As _760_447Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_447Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_447Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_447Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_447Row)
        End Function
    End Class

    <DebuggerStepThrough()> Public Class _760_447Row
        Inherits DataRowBase
        Private dt760_447 As _760_447DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_447 = CType(Me.Table, _760_447DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_447.FLAGColumn), dt760_447.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_447.FLAGColumn), Value, dt760_447.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_447.DatVarColumn), dt760_447.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_447.DatVarColumn), Value, dt760_447.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_447.OraVarColumn), dt760_447.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_447.OraVarColumn), Value, dt760_447.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_447.FlagEditColumn), dt760_447.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_447.FlagEditColumn), Value, dt760_447.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_447.ChiavePadreDicColumn), dt760_447.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_447.ChiavePadreDicColumn), Value, dt760_447.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_447.ChiavePadreCustomColumn), dt760_447.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_447.ChiavePadreCustomColumn), Value, dt760_447.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return GetFieldString(Me(dt760_447.ChiavePadreMovColumn), dt760_447.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_447.ChiavePadreMovColumn), Value, dt760_447.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_447.ChiaveCustomColumn), dt760_447.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_447.ChiaveCustomColumn), Value, dt760_447.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_447.ChiaveMovColumn), dt760_447.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_447.ChiaveMovColumn), Value, dt760_447.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property TerrPrec() As String
            Get
                Return GetFieldString(Me(dt760_447.TerrPrecColumn), dt760_447.TerrPrecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_447.TerrPrecColumn), Value, dt760_447.TerrPrecColumn.ColumnName)
            End Set
        End Property

        Public Property RedDom() As Decimal
            Get
                Return GetFieldDec(Me(dt760_447.RedDomColumn), dt760_447.RedDomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_447.RedDomColumn), Value, dt760_447.RedDomColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedDom(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_447.RedDomColumn), dt760_447.RedDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Titolo() As Int16
            Get
                Return GetFieldShort(Me(dt760_447.TitoloColumn), dt760_447.TitoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_447.TitoloColumn), Value, dt760_447.TitoloColumn.ColumnName)
            End Set
        End Property

        Public Property RedAgr() As Decimal
            Get
                Return GetFieldDec(Me(dt760_447.RedAgrColumn), dt760_447.RedAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_447.RedAgrColumn), Value, dt760_447.RedAgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedAgr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_447.RedAgrColumn), dt760_447.RedAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Giorni() As Int16
            Get
                Return GetFieldShort(Me(dt760_447.GiorniColumn), dt760_447.GiorniColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_447.GiorniColumn), Value, dt760_447.GiorniColumn.ColumnName)
            End Set
        End Property

        Public Property Quota() As Decimal
            Get
                Return GetFieldDec(Me(dt760_447.QuotaColumn), dt760_447.QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_447.QuotaColumn), Value, dt760_447.QuotaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_447.QuotaColumn), dt760_447.QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Affitto() As Decimal
            Get
                Return GetFieldDec(Me(dt760_447.AffittoColumn), dt760_447.AffittoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_447.AffittoColumn), Value, dt760_447.AffittoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Affitto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_447.AffittoColumn), dt760_447.AffittoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CasiPar() As Int16
            Get
                Return GetFieldShort(Me(dt760_447.CasiParColumn), dt760_447.CasiParColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_447.CasiParColumn), Value, dt760_447.CasiParColumn.ColumnName)
            End Set
        End Property

        Public Property TotREseImu() As String
            Get
                Return GetFieldString(Me(dt760_447.TotREseImuColumn), dt760_447.TotREseImuColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_447.TotREseImuColumn), Value, dt760_447.TotREseImuColumn.ColumnName)
            End Set
        End Property

        Public Property ColtDir() As String
            Get
                Return GetFieldString(Me(dt760_447.ColtDirColumn), dt760_447.ColtDirColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_447.ColtDirColumn), Value, dt760_447.ColtDirColumn.ColumnName)
            End Set
        End Property

        Public Property TotRDom() As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRDomColumn), dt760_447.TotRDomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_447.TotRDomColumn), Value, dt760_447.TotRDomColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRDom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRDomColumn), dt760_447.TotRDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRImpDom() As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRImpDomColumn), dt760_447.TotRImpDomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_447.TotRImpDomColumn), Value, dt760_447.TotRImpDomColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRImpDom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRImpDomColumn), dt760_447.TotRImpDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRImpEseIMU() As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRImpEseIMUColumn), dt760_447.TotRImpEseIMUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_447.TotRImpEseIMUColumn), Value, dt760_447.TotRImpEseIMUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRImpEseIMU(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRImpEseIMUColumn), dt760_447.TotRImpEseIMUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotReddDomImp() As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotReddDomImpColumn), dt760_447.TotReddDomImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_447.TotReddDomImpColumn), Value, dt760_447.TotReddDomImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotReddDomImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotReddDomImpColumn), dt760_447.TotReddDomImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DomNoImp() As Long
            Get
                Return GetFieldlong(Me(dt760_447.DomNoImpColumn), dt760_447.DomNoImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_447.DomNoImpColumn), Value, dt760_447.DomNoImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DomNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_447.DomNoImpColumn), dt760_447.DomNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRAgr() As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRAgrColumn), dt760_447.TotRAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_447.TotRAgrColumn), Value, dt760_447.TotRAgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRAgrColumn), dt760_447.TotRAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRImpAgr() As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRImpAgrColumn), dt760_447.TotRImpAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_447.TotRImpAgrColumn), Value, dt760_447.TotRImpAgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRImpAgrColumn), dt760_447.TotRImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRNoImpAgr() As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRNoImpAgrColumn), dt760_447.TotRNoImpAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_447.TotRNoImpAgrColumn), Value, dt760_447.TotRNoImpAgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRNoImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRNoImpAgrColumn), dt760_447.TotRNoImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotFondNoImp() As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotFondNoImpColumn), dt760_447.TotFondNoImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_447.TotFondNoImpColumn), Value, dt760_447.TotFondNoImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotFondNoImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotFondNoImpColumn), dt760_447.TotFondNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRImpDom_R() As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRImpDom_RColumn), dt760_447.TotRImpDom_RColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_447.TotRImpDom_RColumn), Value, dt760_447.TotRImpDom_RColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRImpDom_R(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRImpDom_RColumn), dt760_447.TotRImpDom_RColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRImpEseIMU_R() As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRImpEseIMU_RColumn), dt760_447.TotRImpEseIMU_RColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_447.TotRImpEseIMU_RColumn), Value, dt760_447.TotRImpEseIMU_RColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRImpEseIMU_R(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRImpEseIMU_RColumn), dt760_447.TotRImpEseIMU_RColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotReddDomImp_R() As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotReddDomImp_RColumn), dt760_447.TotReddDomImp_RColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_447.TotReddDomImp_RColumn), Value, dt760_447.TotReddDomImp_RColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotReddDomImp_R(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotReddDomImp_RColumn), dt760_447.TotReddDomImp_RColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRImpAgr_R() As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRImpAgr_RColumn), dt760_447.TotRImpAgr_RColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_447.TotRImpAgr_RColumn), Value, dt760_447.TotRImpAgr_RColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRImpAgr_R(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_447.TotRImpAgr_RColumn), dt760_447.TotRImpAgr_RColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_447.Sys_NumArcColumn), dt760_447.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_447.Sys_NumArcColumn), Value, dt760_447.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt760_447.Sys_IdentityColumn), dt760_447.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_447.Sys_IdentityColumn), Value, dt760_447.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt760_447.Sys_NumDicColumn), dt760_447.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_447.Sys_NumDicColumn), Value, dt760_447.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
