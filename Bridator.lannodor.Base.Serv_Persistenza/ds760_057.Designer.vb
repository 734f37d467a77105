Option Strict Off
Option Explicit On

<Serializable()>
<DebuggerStepThrough()>
Public Class ds760_057
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(info As Runtime.Serialization.SerializationInfo, context As Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            Dim reader As Xml.XmlTextReader = New Xml.XmlTextReader(New System.IO.StringReader(strSchema))
            reader.DtdProcessing = Xml.DtdProcessing.Prohibit
            ds.ReadXmlSchema(reader)
            If (Not (ds.Tables("760_057")) Is Nothing) Then
                Tables.Add(New _760_057DataTable(ds.Tables("760_057")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt760_057 = CType(Tables("760_057"), _760_057DataTable)
        If (Not (dt760_057) Is Nothing) Then
            dt760_057.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_057"
        Me.EnforceConstraints = True
        dt760_057 = New _760_057DataTable()
        Tables.Add(dt760_057)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each t As Data.DataTable In Tables
            If (t.GetType.Equals(objtype)) Then
                Return CType(t, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Private dt760_057 As _760_057DataTable

    Public ReadOnly Property _760_057() As _760_057DataTable
        Get
            Return dt760_057
        End Get
    End Property

    Public Overrides Function Clone() As Data.DataSet
        Dim cln As ds760_057 = CType(MyBase.Clone, ds760_057)
        cln.InitVars()
        Return cln
    End Function

    <DebuggerStepThrough()>
    Public Class _760_057DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Collections.IEnumerable

        Private dcFLAG As Data.DataColumn
        Private dcDatVar As Data.DataColumn
        Private dcOraVar As Data.DataColumn
        Private dcFlagEdit As Data.DataColumn
        Private dcChiavePadreDic As Data.DataColumn
        Private dcChiavePadreCustom As Data.DataColumn
        Private dcChiavePadreMov As Data.DataColumn
        Private dcChiaveCustom As Data.DataColumn
        Private dcCalc_I As Data.DataColumn
        Private dcTipoFondo As Data.DataColumn
        Private dcI1Denom As Data.DataColumn
        Private dcI2PatNetto As Data.DataColumn
        Private dcI3ImpSosRedNoEse As Data.DataColumn
        Private dcI4Erog As Data.DataColumn
        Private dcI5Cotr As Data.DataColumn
        Private dcI6PatNetto As Data.DataColumn
        Private dcI7ReddEse As Data.DataColumn
        Private dcI8ReddEse_L232 As Data.DataColumn
        Private dcI9TitDebPub As Data.DataColumn
        Private dcI10CreImp As Data.DataColumn
        Private dcI11Calc As Data.DataColumn
        Private dcI11RisPos As Data.DataColumn
        Private dcI12RisNeg As Data.DataColumn
        Private dcI13ImpSos As Data.DataColumn
        Private dcI14ImpSos As Data.DataColumn
        Private dcI15Garanzie As Data.DataColumn
        Private dcI16RispPrec As Data.DataColumn
        Private dcI17ImpSos As Data.DataColumn
        Private dcI18ImpSos As Data.DataColumn
        Private dcI19Man As Data.DataColumn
        Private dcI19ImpAcc As Data.DataColumn
        Private dcI20CreImp As Data.DataColumn
        Private dcI21Man As Data.DataColumn
        Private dcI21CrTrasf As Data.DataColumn
        Private dcI22SaldoVers As Data.DataColumn
        Private dcI23CrTrasfLinee As Data.DataColumn
        Private dcI24CrResidue As Data.DataColumn
        Private dcI25ResiduoPrec As Data.DataColumn
        Private dcFlagI26RispImp As Data.DataColumn
        Private dcI26RispImp As Data.DataColumn
        Private dcI27ImpAcc As Data.DataColumn
        Private dcI28RispUti As Data.DataColumn
        Private dcSys_NumArc As Data.DataColumn
        Private dcSys_Identity As Data.DataColumn
        Private dcSys_NumDic As Data.DataColumn

        Friend Sub New()
            MyBase.New("760_057")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub New(table As Data.DataTable)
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
            dcCalc_I = Columns("Calc_I")
            dcTipoFondo = Columns("TipoFondo")
            dcI1Denom = Columns("I1Denom")
            dcI2PatNetto = Columns("I2PatNetto")
            dcI3ImpSosRedNoEse = Columns("I3ImpSosRedNoEse")
            dcI4Erog = Columns("I4Erog")
            dcI5Cotr = Columns("I5Cotr")
            dcI6PatNetto = Columns("I6PatNetto")
            dcI7ReddEse = Columns("I7ReddEse")
            dcI8ReddEse_L232 = Columns("I8ReddEse_L232")
            dcI9TitDebPub = Columns("I9TitDebPub")
            dcI10CreImp = Columns("I10CreImp")
            dcI11Calc = Columns("I11Calc")
            dcI11RisPos = Columns("I11RisPos")
            dcI12RisNeg = Columns("I12RisNeg")
            dcI13ImpSos = Columns("I13ImpSos")
            dcI14ImpSos = Columns("I14ImpSos")
            dcI15Garanzie = Columns("I15Garanzie")
            dcI16RispPrec = Columns("I16RispPrec")
            dcI17ImpSos = Columns("I17ImpSos")
            dcI18ImpSos = Columns("I18ImpSos")
            dcI19Man = Columns("I19Man")
            dcI19ImpAcc = Columns("I19ImpAcc")
            dcI20CreImp = Columns("I20CreImp")
            dcI21Man = Columns("I21Man")
            dcI21CrTrasf = Columns("I21CrTrasf")
            dcI22SaldoVers = Columns("I22SaldoVers")
            dcI23CrTrasfLinee = Columns("I23CrTrasfLinee")
            dcI24CrResidue = Columns("I24CrResidue")
            dcI25ResiduoPrec = Columns("I25ResiduoPrec")
            dcFlagI26RispImp = Columns("FlagI26RispImp")
            dcI26RispImp = Columns("I26RispImp")
            dcI27ImpAcc = Columns("I27ImpAcc")
            dcI28RispUti = Columns("I28RispUti")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            dcFLAG = New Data.DataColumn("FLAG", GetType(String), Nothing, Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New Data.DataColumn("DatVar", GetType(String), Nothing, Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New Data.DataColumn("OraVar", GetType(String), Nothing, Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New Data.DataColumn("FlagEdit", GetType(String), Nothing, Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiavePadreMov = New Data.DataColumn("ChiavePadreMov", GetType(String), Nothing, Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreMov)
            dcChiaveCustom = New Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcCalc_I = New Data.DataColumn("Calc_I", GetType(Short), Nothing, Data.MappingType.Element)
            Columns.Add(dcCalc_I)
            dcTipoFondo = New Data.DataColumn("TipoFondo", GetType(String), Nothing, Data.MappingType.Element)
            dcTipoFondo.MaxLength = 1
            Columns.Add(dcTipoFondo)
            dcI1Denom = New Data.DataColumn("I1Denom", GetType(String), Nothing, Data.MappingType.Element)
            dcI1Denom.MaxLength = 55
            Columns.Add(dcI1Denom)
            dcI2PatNetto = New Data.DataColumn("I2PatNetto", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI2PatNetto)
            dcI3ImpSosRedNoEse = New Data.DataColumn("I3ImpSosRedNoEse", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI3ImpSosRedNoEse)
            dcI4Erog = New Data.DataColumn("I4Erog", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI4Erog)
            dcI5Cotr = New Data.DataColumn("I5Cotr", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI5Cotr)
            dcI6PatNetto = New Data.DataColumn("I6PatNetto", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI6PatNetto)
            dcI7ReddEse = New Data.DataColumn("I7ReddEse", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI7ReddEse)
            dcI8ReddEse_L232 = New Data.DataColumn("I8ReddEse_L232", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI8ReddEse_L232)
            dcI9TitDebPub = New Data.DataColumn("I9TitDebPub", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI9TitDebPub)
            dcI10CreImp = New Data.DataColumn("I10CreImp", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI10CreImp)
            dcI11Calc = New Data.DataColumn("I11Calc", GetType(Short), Nothing, Data.MappingType.Element)
            Columns.Add(dcI11Calc)
            dcI11RisPos = New Data.DataColumn("I11RisPos", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI11RisPos)
            dcI12RisNeg = New Data.DataColumn("I12RisNeg", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI12RisNeg)
            dcI13ImpSos = New Data.DataColumn("I13ImpSos", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI13ImpSos)
            dcI14ImpSos = New Data.DataColumn("I14ImpSos", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI14ImpSos)
            dcI15Garanzie = New Data.DataColumn("I15Garanzie", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI15Garanzie)
            dcI16RispPrec = New Data.DataColumn("I16RispPrec", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI16RispPrec)
            dcI17ImpSos = New Data.DataColumn("I17ImpSos", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI17ImpSos)
            dcI18ImpSos = New Data.DataColumn("I18ImpSos", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI18ImpSos)
            dcI19Man = New Data.DataColumn("I19Man", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI19Man)
            dcI19ImpAcc = New Data.DataColumn("I19ImpAcc", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI19ImpAcc)
            dcI20CreImp = New Data.DataColumn("I20CreImp", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI20CreImp)
            dcI21Man = New Data.DataColumn("I21Man", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI21Man)
            dcI21CrTrasf = New Data.DataColumn("I21CrTrasf", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI21CrTrasf)
            dcI22SaldoVers = New Data.DataColumn("I22SaldoVers", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI22SaldoVers)
            dcI23CrTrasfLinee = New Data.DataColumn("I23CrTrasfLinee", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI23CrTrasfLinee)
            dcI24CrResidue = New Data.DataColumn("I24CrResidue", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI24CrResidue)
            dcI25ResiduoPrec = New Data.DataColumn("I25ResiduoPrec", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI25ResiduoPrec)
            dcFlagI26RispImp = New Data.DataColumn("FlagI26RispImp", GetType(Short), Nothing, Data.MappingType.Element)
            Columns.Add(dcFlagI26RispImp)
            dcI26RispImp = New Data.DataColumn("I26RispImp", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI26RispImp)
            dcI27ImpAcc = New Data.DataColumn("I27ImpAcc", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI27ImpAcc)
            dcI28RispUti = New Data.DataColumn("I28RispUti", GetType(Long), Nothing, Data.MappingType.Element)
            Columns.Add(dcI28RispUti)
            dcSys_NumArc = New Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            dcSys_Identity = New Data.DataColumn("Sys_Identity", GetType(Int32), Nothing, Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New Data.DataColumn("Sys_NumDic", GetType(Int32), Nothing, Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            Constraints.Add(New Data.UniqueConstraint("Uqc760_057", New Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As Data.DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As Data.DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiavePadreMovColumn() As Data.DataColumn
            Get
                Return dcChiavePadreMov
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Calc_IColumn() As Data.DataColumn
            Get
                Return dcCalc_I
            End Get
        End Property

        Public ReadOnly Property TipoFondoColumn() As Data.DataColumn
            Get
                Return dcTipoFondo
            End Get
        End Property

        Public ReadOnly Property I1DenomColumn() As Data.DataColumn
            Get
                Return dcI1Denom
            End Get
        End Property

        Public ReadOnly Property I2PatNettoColumn() As Data.DataColumn
            Get
                Return dcI2PatNetto
            End Get
        End Property

        Public ReadOnly Property I3ImpSosRedNoEseColumn() As Data.DataColumn
            Get
                Return dcI3ImpSosRedNoEse
            End Get
        End Property

        Public ReadOnly Property I4ErogColumn() As Data.DataColumn
            Get
                Return dcI4Erog
            End Get
        End Property

        Public ReadOnly Property I5CotrColumn() As Data.DataColumn
            Get
                Return dcI5Cotr
            End Get
        End Property

        Public ReadOnly Property I6PatNettoColumn() As Data.DataColumn
            Get
                Return dcI6PatNetto
            End Get
        End Property

        Public ReadOnly Property I7ReddEseColumn() As Data.DataColumn
            Get
                Return dcI7ReddEse
            End Get
        End Property

        Public ReadOnly Property I8ReddEse_L232Column() As Data.DataColumn
            Get
                Return dcI8ReddEse_L232
            End Get
        End Property

        Public ReadOnly Property I9TitDebPubColumn() As Data.DataColumn
            Get
                Return dcI9TitDebPub
            End Get
        End Property

        Public ReadOnly Property I10CreImpColumn() As Data.DataColumn
            Get
                Return dcI10CreImp
            End Get
        End Property

        Public ReadOnly Property I11CalcColumn() As Data.DataColumn
            Get
                Return dcI11Calc
            End Get
        End Property

        Public ReadOnly Property I11RisPosColumn() As Data.DataColumn
            Get
                Return dcI11RisPos
            End Get
        End Property

        Public ReadOnly Property I12RisNegColumn() As Data.DataColumn
            Get
                Return dcI12RisNeg
            End Get
        End Property

        Public ReadOnly Property I13ImpSosColumn() As Data.DataColumn
            Get
                Return dcI13ImpSos
            End Get
        End Property

        Public ReadOnly Property I14ImpSosColumn() As Data.DataColumn
            Get
                Return dcI14ImpSos
            End Get
        End Property

        Public ReadOnly Property I15GaranzieColumn() As Data.DataColumn
            Get
                Return dcI15Garanzie
            End Get
        End Property

        Public ReadOnly Property I16RispPrecColumn() As Data.DataColumn
            Get
                Return dcI16RispPrec
            End Get
        End Property

        Public ReadOnly Property I17ImpSosColumn() As Data.DataColumn
            Get
                Return dcI17ImpSos
            End Get
        End Property

        Public ReadOnly Property I18ImpSosColumn() As Data.DataColumn
            Get
                Return dcI18ImpSos
            End Get
        End Property

        Public ReadOnly Property I19ManColumn() As Data.DataColumn
            Get
                Return dcI19Man
            End Get
        End Property

        Public ReadOnly Property I19ImpAccColumn() As Data.DataColumn
            Get
                Return dcI19ImpAcc
            End Get
        End Property

        Public ReadOnly Property I20CreImpColumn() As Data.DataColumn
            Get
                Return dcI20CreImp
            End Get
        End Property

        Public ReadOnly Property I21ManColumn() As Data.DataColumn
            Get
                Return dcI21Man
            End Get
        End Property

        Public ReadOnly Property I21CrTrasfColumn() As Data.DataColumn
            Get
                Return dcI21CrTrasf
            End Get
        End Property

        Public ReadOnly Property I22SaldoVersColumn() As Data.DataColumn
            Get
                Return dcI22SaldoVers
            End Get
        End Property

        Public ReadOnly Property I23CrTrasfLineeColumn() As Data.DataColumn
            Get
                Return dcI23CrTrasfLinee
            End Get
        End Property

        Public ReadOnly Property I24CrResidueColumn() As Data.DataColumn
            Get
                Return dcI24CrResidue
            End Get
        End Property

        Public ReadOnly Property I25ResiduoPrecColumn() As Data.DataColumn
            Get
                Return dcI25ResiduoPrec
            End Get
        End Property

        Public ReadOnly Property FlagI26RispImpColumn() As Data.DataColumn
            Get
                Return dcFlagI26RispImp
            End Get
        End Property

        Public ReadOnly Property I26RispImpColumn() As Data.DataColumn
            Get
                Return dcI26RispImp
            End Get
        End Property

        Public ReadOnly Property I27ImpAccColumn() As Data.DataColumn
            Get
                Return dcI27ImpAcc
            End Get
        End Property

        Public ReadOnly Property I28RispUtiColumn() As Data.DataColumn
            Get
                Return dcI28RispUti
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_057Row
            Get
                Return CType(Me.Rows(index), _760_057Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_057DataTable = CType(MyBase.Clone, _760_057DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_057Row() As _760_057Row
            Return CType(Me.NewRow, _760_057Row)
        End Function

        Public Sub Remove_760_057Row(ByVal row As _760_057Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_057Row(ByVal row As _760_057Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Data.DataRowBuilder) As Data.DataRow
            Return New _760_057Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_057Row)
        End Function

        Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiavePadreMov As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Int32) As _760_057Row
            Return CType(Me.Rows.Find( _
                        New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_057Row)
        End Function

    End Class

    <DebuggerStepThrough()>
    Public Class _760_057Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_057 As _760_057DataTable

        Friend Sub New(ByVal rb As Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_057 = CType(Me.Table, _760_057DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_057.FLAGColumn), dt760_057.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_057.FLAGColumn), Value, dt760_057.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_057.DatVarColumn), dt760_057.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_057.DatVarColumn), Value, dt760_057.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_057.OraVarColumn), dt760_057.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_057.OraVarColumn), Value, dt760_057.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_057.FlagEditColumn), dt760_057.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_057.FlagEditColumn), Value, dt760_057.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_057.ChiavePadreDicColumn), dt760_057.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_057.ChiavePadreDicColumn), Value, dt760_057.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_057.ChiavePadreCustomColumn), dt760_057.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_057.ChiavePadreCustomColumn), Value, dt760_057.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_057.ChiavePadreMovColumn), dt760_057.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_057.ChiavePadreMovColumn), Value, dt760_057.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_057.ChiaveCustomColumn), dt760_057.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_057.ChiaveCustomColumn), Value, dt760_057.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_I() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_057.Calc_IColumn), dt760_057.Calc_IColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                'Gestione combo
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_I della tabella 760_057", value.ToString), 0, Nothing)
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt760_057.Calc_IColumn), Value, dt760_057.Calc_IColumn.ColumnName)
            End Set
        End Property

        Public Property TipoFondo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_057.TipoFondoColumn), dt760_057.TipoFondoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                'Gestione combo
                If value IsNot Nothing AndAlso Not " |A|B|C|D|E|F".Split("|"c).Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoFondo della tabella 760_057", value.ToString), 0, Nothing)
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt760_057.TipoFondoColumn), Value, dt760_057.TipoFondoColumn.ColumnName)
            End Set
        End Property

        Public Property I1Denom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_057.I1DenomColumn), dt760_057.I1DenomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_057.I1DenomColumn), Value, dt760_057.I1DenomColumn.ColumnName)
            End Set
        End Property

        Public Property I2PatNetto() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I2PatNettoColumn), dt760_057.I2PatNettoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I2PatNettoColumn), Value, dt760_057.I2PatNettoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2PatNetto(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I2PatNettoColumn), dt760_057.I2PatNettoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3ImpSosRedNoEse() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I3ImpSosRedNoEseColumn), dt760_057.I3ImpSosRedNoEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I3ImpSosRedNoEseColumn), Value, dt760_057.I3ImpSosRedNoEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3ImpSosRedNoEse(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I3ImpSosRedNoEseColumn), dt760_057.I3ImpSosRedNoEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I4Erog() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I4ErogColumn), dt760_057.I4ErogColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I4ErogColumn), Value, dt760_057.I4ErogColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I4Erog(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I4ErogColumn), dt760_057.I4ErogColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I5Cotr() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I5CotrColumn), dt760_057.I5CotrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I5CotrColumn), Value, dt760_057.I5CotrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I5Cotr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I5CotrColumn), dt760_057.I5CotrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I6PatNetto() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I6PatNettoColumn), dt760_057.I6PatNettoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I6PatNettoColumn), Value, dt760_057.I6PatNettoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I6PatNetto(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I6PatNettoColumn), dt760_057.I6PatNettoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I7ReddEse() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I7ReddEseColumn), dt760_057.I7ReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I7ReddEseColumn), Value, dt760_057.I7ReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I7ReddEse(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I7ReddEseColumn), dt760_057.I7ReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I8ReddEse_L232() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I8ReddEse_L232Column), dt760_057.I8ReddEse_L232Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I8ReddEse_L232Column), Value, dt760_057.I8ReddEse_L232Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I8ReddEse_L232(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I8ReddEse_L232Column), dt760_057.I8ReddEse_L232Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I9TitDebPub() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I9TitDebPubColumn), dt760_057.I9TitDebPubColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I9TitDebPubColumn), Value, dt760_057.I9TitDebPubColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I9TitDebPub(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I9TitDebPubColumn), dt760_057.I9TitDebPubColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I10CreImp() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I10CreImpColumn), dt760_057.I10CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I10CreImpColumn), Value, dt760_057.I10CreImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I10CreImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I10CreImpColumn), dt760_057.I10CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I11Calc() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_057.I11CalcColumn), dt760_057.I11CalcColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                'Gestione combo
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna I11Calc della tabella 760_057", value.ToString), 0, Nothing)
                    Exit Property
                End If
                MyBase.SetField(Me(Me.dt760_057.I11CalcColumn), Value, dt760_057.I11CalcColumn.ColumnName)
            End Set
        End Property

        Public Property I11RisPos() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I11RisPosColumn), dt760_057.I11RisPosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I11RisPosColumn), Value, dt760_057.I11RisPosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I11RisPos(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I11RisPosColumn), dt760_057.I11RisPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I12RisNeg() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I12RisNegColumn), dt760_057.I12RisNegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I12RisNegColumn), Value, dt760_057.I12RisNegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I12RisNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I12RisNegColumn), dt760_057.I12RisNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I13ImpSos() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I13ImpSosColumn), dt760_057.I13ImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I13ImpSosColumn), Value, dt760_057.I13ImpSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I13ImpSos(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I13ImpSosColumn), dt760_057.I13ImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I14ImpSos() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I14ImpSosColumn), dt760_057.I14ImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I14ImpSosColumn), Value, dt760_057.I14ImpSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I14ImpSos(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I14ImpSosColumn), dt760_057.I14ImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I15Garanzie() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I15GaranzieColumn), dt760_057.I15GaranzieColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I15GaranzieColumn), Value, dt760_057.I15GaranzieColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I15Garanzie(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I15GaranzieColumn), dt760_057.I15GaranzieColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I16RispPrec() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I16RispPrecColumn), dt760_057.I16RispPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I16RispPrecColumn), Value, dt760_057.I16RispPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I16RispPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I16RispPrecColumn), dt760_057.I16RispPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I17ImpSos() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I17ImpSosColumn), dt760_057.I17ImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I17ImpSosColumn), Value, dt760_057.I17ImpSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I17ImpSos(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I17ImpSosColumn), dt760_057.I17ImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I18ImpSos() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I18ImpSosColumn), dt760_057.I18ImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I18ImpSosColumn), Value, dt760_057.I18ImpSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I18ImpSos(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I18ImpSosColumn), dt760_057.I18ImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I19Man() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I19ManColumn), dt760_057.I19ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I19ManColumn), Value, dt760_057.I19ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I19Man(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I19ManColumn), dt760_057.I19ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I19ImpAcc() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I19ImpAccColumn), dt760_057.I19ImpAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I19ImpAccColumn), Value, dt760_057.I19ImpAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I19ImpAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I19ImpAccColumn), dt760_057.I19ImpAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I20CreImp() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I20CreImpColumn), dt760_057.I20CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I20CreImpColumn), Value, dt760_057.I20CreImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I20CreImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I20CreImpColumn), dt760_057.I20CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I21Man() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I21ManColumn), dt760_057.I21ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I21ManColumn), Value, dt760_057.I21ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I21Man(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I21ManColumn), dt760_057.I21ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I21CrTrasf() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I21CrTrasfColumn), dt760_057.I21CrTrasfColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I21CrTrasfColumn), Value, dt760_057.I21CrTrasfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I21CrTrasf(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I21CrTrasfColumn), dt760_057.I21CrTrasfColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I22SaldoVers() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I22SaldoVersColumn), dt760_057.I22SaldoVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I22SaldoVersColumn), Value, dt760_057.I22SaldoVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I22SaldoVers(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I22SaldoVersColumn), dt760_057.I22SaldoVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I23CrTrasfLinee() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I23CrTrasfLineeColumn), dt760_057.I23CrTrasfLineeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I23CrTrasfLineeColumn), Value, dt760_057.I23CrTrasfLineeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I23CrTrasfLinee(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I23CrTrasfLineeColumn), dt760_057.I23CrTrasfLineeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I24CrResidue() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I24CrResidueColumn), dt760_057.I24CrResidueColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I24CrResidueColumn), Value, dt760_057.I24CrResidueColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I24CrResidue(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I24CrResidueColumn), dt760_057.I24CrResidueColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I25ResiduoPrec() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I25ResiduoPrecColumn), dt760_057.I25ResiduoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I25ResiduoPrecColumn), Value, dt760_057.I25ResiduoPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I25ResiduoPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I25ResiduoPrecColumn), dt760_057.I25ResiduoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FlagI26RispImp() As Int16

            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_057.FlagI26RispImpColumn), dt760_057.FlagI26RispImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                MyBase.SetField(Me(Me.dt760_057.FlagI26RispImpColumn), Value, dt760_057.FlagI26RispImpColumn.ColumnName)
            End Set
        End Property

        Public Property I26RispImp() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I26RispImpColumn), dt760_057.I26RispImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I26RispImpColumn), Value, dt760_057.I26RispImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I26RispImp(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I26RispImpColumn), dt760_057.I26RispImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I27ImpAcc() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I27ImpAccColumn), dt760_057.I27ImpAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I27ImpAccColumn), Value, dt760_057.I27ImpAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I27ImpAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I27ImpAccColumn), dt760_057.I27ImpAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I28RispUti() As Long

            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I28RispUtiColumn), dt760_057.I28RispUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(Me.dt760_057.I28RispUtiColumn), Value, dt760_057.I28RispUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I28RispUti(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_057.I28RispUtiColumn), dt760_057.I28RispUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_057.Sys_NumArcColumn), dt760_057.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_057.Sys_NumArcColumn), Value, dt760_057.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_057.Sys_IdentityColumn), dt760_057.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(Me.dt760_057.Sys_IdentityColumn), Value, dt760_057.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_057.Sys_NumDicColumn), dt760_057.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(Me.dt760_057.Sys_NumDicColumn), Value, dt760_057.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
