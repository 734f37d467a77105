<Serializable(), _
DebuggerStepThrough()> Public Class ds760_185
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Declare"
    Private dt760_185 As _760_185DataTable
#End Region

#Region " Costruttore "

    Public Sub New()
        MyBase.New()

        '***..Initializza la classe e le tabelle.
        INITCLASS()

    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        'Legge lo schema
        Dim xmlSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))

        If (xmlSchema IsNot Nothing) Then

            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(xmlSchema)))

            If Not ds.Tables("760_185") Is Nothing Then _
              tables.Add(New _760_185DataTable(ds.Tables("760_185")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            InitVars()

        Else
            INITCLASS()
        End If

        GetSerializationData(info, context)

    End Sub

#End Region

#Region "InitClass"

    ''' <summary>
    ''' Riassocia i membri della classe alle rispettive tabelle/colonne.
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub InitVars()
        '***..Inizializza le variabili
        '***..e ne assegna la tabella di riferimento
        dt760_185 = CType(tables("760_185"), _760_185DataTable)
        If Not dt760_185 Is Nothing Then dt760_185.InitVars()
    End Sub

    ''' <summary>
    ''' Inizializza la classe trasferendo nelle variabili 
    ''' il riferimento alle tabelle e alle relative colonne.
    ''' </summary>
    ''' <remarks>Da chiamare solo in fase di creazione.</remarks>
    Private Sub InitClass()
        '***..Pone il nome logico del DataSet
        DataSetName = "ds760_185"
        EnforceConstraints = True

        '***..Crea tutte le tabelle e ne assegna il riferimento.

        dt760_185 = New _760_185DataTable()
        tables.Add(dt760_185)

    End Sub
#End Region

    '''<summary>
    ''' Indica che le proprietà Tables non vanno serializzate. 
    '''</summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    '''<summary>
    ''' Indica che le proprietà Relations non vanno serializzate.
    '''</summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#Region "Elenco delle tabelle presenti nel DataSet"
    ''' <summary>
    ''' Restituisce l'oggetto in base al tipo.
    ''' </summary>
    ''' <param name="objtype"></param>
    ''' <returns></returns>
    ''' <remarks>Restituisce Nothing quando l'oggetto non corrisponde alla tipologia richiesta.</remarks>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Dim dt As System.Data.DataTable
        '--Looking for the right data table based On the requested type
        For Each dt In tables

            If [Object].Equals(dt.GetType(), objtype) Then
                Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If

        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Rappresenta la tabella 760_185
    ''' </summary>
    Public ReadOnly Property _760_185() As _760_185DataTable
        Get
            Return dt760_185
        End Get
    End Property

#End Region

#Region "Clone"
    ''' <summary>
    ''' Clone override.
    ''' Clonazione.
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_185 = CType(MyBase.Clone, ds760_185)

        cln.InitVars()

        Return cln
    End Function
#End Region

#Region "Table"
    <DebuggerStepThrough()> _
    Public Class _760_185DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

#Region "Class Level Variables"

        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcI1_Data As DataColumn
        Private dcI1_NumAlbo As DataColumn
        Private dcI2_1Denom As DataColumn
        Private dcI2_2PatNetto As DataColumn
        Private dcI2_3ImpSosRedNoEse As DataColumn
        Private dcI2_4Erog As DataColumn
        Private dcI2_5Cotr As DataColumn
        Private dcI2_6PatNetto As DataColumn
        Private dcI2_7ReddEse As DataColumn
        Private dcI2_8ReddEse_L232 As DataColumn
        Private dcI2_9TitDebPub As DataColumn
        Private dcI2_10CreImp As DataColumn
        Private dcI2_11RisPos As DataColumn
        Private dcI2_12RisNeg As DataColumn
        Private dcI2_13ImpSos As DataColumn
        Private dcI2_14ImpSos As DataColumn
        Private dcI2_15Garanzie As DataColumn
        Private dcI2_16RispPrec As DataColumn
        Private dcI2_17ImpSos As DataColumn
        Private dcI2_18ImpSos As DataColumn
        Private dcI2_19ImpAcc As DataColumn
        Private dcI2_20CreImp As DataColumn
        Private dcI2_21CrTrasf As DataColumn
        Private dcI2_22SaldoVers As DataColumn
        Private dcI2_23CrTrasfLinee As DataColumn
        Private dcI2_24CrResidue As DataColumn
        Private dcI2_25ResiduoPrec As DataColumn
        Private dcI2_26RispImp As DataColumn
        Private dcI2_27ImpAcc As DataColumn
        Private dcI2_28RispUti As DataColumn
        Private dcI3_1Denom As DataColumn
        Private dcI3_2PatNetto As DataColumn
        Private dcI3_3ImpSosRedNoEse As DataColumn
        Private dcI3_4Erog As DataColumn
        Private dcI3_5Cotr As DataColumn
        Private dcI3_6PatNetto As DataColumn
        Private dcI3_7ReddEse As DataColumn
        Private dcI3_8ReddEse_L232 As DataColumn
        Private dcI3_9TitDebPub As DataColumn
        Private dcI3_10CreImp As DataColumn
        Private dcI3_11RisPos As DataColumn
        Private dcI3_12RisNeg As DataColumn
        Private dcI3_13ImpSos As DataColumn
        Private dcI3_14ImpSos As DataColumn
        Private dcI3_15Garanzie As DataColumn
        Private dcI3_16RispPrec As DataColumn
        Private dcI3_17ImpSos As DataColumn
        Private dcI3_18ImpSos As DataColumn
        Private dcI3_19ImpAcc As DataColumn
        Private dcI3_20CreImp As DataColumn
        Private dcI3_21CrTrasf As DataColumn
        Private dcI3_22SaldoVers As DataColumn
        Private dcI3_23CrTrasfLinee As DataColumn
        Private dcI3_24CrResidue As DataColumn
        Private dcI3_25ResiduoPrec As DataColumn
        Private dcI3_26RispImp As DataColumn
        Private dcI3_27ImpAcc As DataColumn
        Private dcI3_28RispUti As DataColumn
        Private dcI10_1RisPos_11 As DataColumn
        Private dcI10_2RisNeg_11 As DataColumn
        Private dcI10_3ImpSos_11 As DataColumn
        Private dcI10_4RisNeg_11 As DataColumn
        Private dcI11_1RisPos_12 As DataColumn
        Private dcI11_2RisNeg_12 As DataColumn
        Private dcI11_3ImpSos_12 As DataColumn
        Private dcI11_4RisNeg_12 As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn
#End Region

#Region "Contructors"

        Friend Sub New()
            MyBase.New("760_185")
            InitClass()

            '***.. Impostazione proprietà per l'aggiornamento
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            [Schema] = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            '***.. Impostazione proprietà per l'aggiornamento
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            [Schema] = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

#End Region

#Region "Public Methods"
        ''' <summary>
        ''' Imposta le variabili della classe.
        ''' Da chiamare dopo il ReadXml.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = Me.Columns("FLAG")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcI1_Data = Me.Columns("I1_Data")
            dcI1_NumAlbo = Me.Columns("I1_NumAlbo")
            dcI2_1Denom = Me.Columns("I2_1Denom")
            dcI2_2PatNetto = Me.Columns("I2_2PatNetto")
            dcI2_3ImpSosRedNoEse = Me.Columns("I2_3ImpSosRedNoEse")
            dcI2_4Erog = Me.Columns("I2_4Erog")
            dcI2_5Cotr = Me.Columns("I2_5Cotr")
            dcI2_6PatNetto = Me.Columns("I2_6PatNetto")
            dcI2_7ReddEse = Me.Columns("I2_7ReddEse")
            dcI2_8ReddEse_L232 = Me.Columns("I2_8ReddEse_L232")
            dcI2_9TitDebPub = Me.Columns("I2_9TitDebPub")
            dcI2_10CreImp = Me.Columns("I2_10CreImp")
            dcI2_11RisPos = Me.Columns("I2_11RisPos")
            dcI2_12RisNeg = Me.Columns("I2_12RisNeg")
            dcI2_13ImpSos = Me.Columns("I2_13ImpSos")
            dcI2_14ImpSos = Me.Columns("I2_14ImpSos")
            dcI2_15Garanzie = Me.Columns("I2_15Garanzie")
            dcI2_16RispPrec = Me.Columns("I2_16RispPrec")
            dcI2_17ImpSos = Me.Columns("I2_17ImpSos")
            dcI2_18ImpSos = Me.Columns("I2_18ImpSos")
            dcI2_19ImpAcc = Me.Columns("I2_19ImpAcc")
            dcI2_20CreImp = Me.Columns("I2_20CreImp")
            dcI2_21CrTrasf = Me.Columns("I2_21CrTrasf")
            dcI2_22SaldoVers = Me.Columns("I2_22SaldoVers")
            dcI2_23CrTrasfLinee = Me.Columns("I2_23CrTrasfLinee")
            dcI2_24CrResidue = Me.Columns("I2_24CrResidue")
            dcI2_25ResiduoPrec = Me.Columns("I2_25ResiduoPrec")
            dcI2_26RispImp = Me.Columns("I2_26RispImp")
            dcI2_27ImpAcc = Me.Columns("I2_27ImpAcc")
            dcI2_28RispUti = Me.Columns("I2_28RispUti")
            dcI3_1Denom = Me.Columns("I3_1Denom")
            dcI3_2PatNetto = Me.Columns("I3_2PatNetto")
            dcI3_3ImpSosRedNoEse = Me.Columns("I3_3ImpSosRedNoEse")
            dcI3_4Erog = Me.Columns("I3_4Erog")
            dcI3_5Cotr = Me.Columns("I3_5Cotr")
            dcI3_6PatNetto = Me.Columns("I3_6PatNetto")
            dcI3_7ReddEse = Me.Columns("I3_7ReddEse")
            dcI3_8ReddEse_L232 = Me.Columns("I3_8ReddEse_L232")
            dcI3_9TitDebPub = Me.Columns("I3_9TitDebPub")
            dcI3_10CreImp = Me.Columns("I3_10CreImp")
            dcI3_11RisPos = Me.Columns("I3_11RisPos")
            dcI3_12RisNeg = Me.Columns("I3_12RisNeg")
            dcI3_13ImpSos = Me.Columns("I3_13ImpSos")
            dcI3_14ImpSos = Me.Columns("I3_14ImpSos")
            dcI3_15Garanzie = Me.Columns("I3_15Garanzie")
            dcI3_16RispPrec = Me.Columns("I3_16RispPrec")
            dcI3_17ImpSos = Me.Columns("I3_17ImpSos")
            dcI3_18ImpSos = Me.Columns("I3_18ImpSos")
            dcI3_19ImpAcc = Me.Columns("I3_19ImpAcc")
            dcI3_20CreImp = Me.Columns("I3_20CreImp")
            dcI3_21CrTrasf = Me.Columns("I3_21CrTrasf")
            dcI3_22SaldoVers = Me.Columns("I3_22SaldoVers")
            dcI3_23CrTrasfLinee = Me.Columns("I3_23CrTrasfLinee")
            dcI3_24CrResidue = Me.Columns("I3_24CrResidue")
            dcI3_25ResiduoPrec = Me.Columns("I3_25ResiduoPrec")
            dcI3_26RispImp = Me.Columns("I3_26RispImp")
            dcI3_27ImpAcc = Me.Columns("I3_27ImpAcc")
            dcI3_28RispUti = Me.Columns("I3_28RispUti")
            dcI10_1RisPos_11 = Me.Columns("I10_1RisPos_11")
            dcI10_2RisNeg_11 = Me.Columns("I10_2RisNeg_11")
            dcI10_3ImpSos_11 = Me.Columns("I10_3ImpSos_11")
            dcI10_4RisNeg_11 = Me.Columns("I10_4RisNeg_11")
            dcI11_1RisPos_12 = Me.Columns("I11_1RisPos_12")
            dcI11_2RisNeg_12 = Me.Columns("I11_2RisNeg_12")
            dcI11_3ImpSos_12 = Me.Columns("I11_3ImpSos_12")
            dcI11_4RisNeg_12 = Me.Columns("I11_4RisNeg_12")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub

#End Region

#Region "InitClass"

        ''' <summary>
        ''' Inizializza lo schema della DataTable
        ''' </summary>
        ''' <remarks>Da chiamare solo in fase di creazione.</remarks>
        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            dcI1_Data = New DataColumn("I1_Data", GetType(String), Nothing, System.Data.MappingType.Element)
            dcI1_Data.MaxLength = 8
            MyBase.Columns.Add(dcI1_Data)
            dcI1_NumAlbo = New DataColumn("I1_NumAlbo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcI1_NumAlbo.MaxLength = 8
            MyBase.Columns.Add(dcI1_NumAlbo)
            dcI2_1Denom = New DataColumn("I2_1Denom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcI2_1Denom.MaxLength = 55
            MyBase.Columns.Add(dcI2_1Denom)
            dcI2_2PatNetto = New DataColumn("I2_2PatNetto", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_2PatNetto)
            dcI2_3ImpSosRedNoEse = New DataColumn("I2_3ImpSosRedNoEse", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_3ImpSosRedNoEse)
            dcI2_4Erog = New DataColumn("I2_4Erog", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_4Erog)
            dcI2_5Cotr = New DataColumn("I2_5Cotr", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_5Cotr)
            dcI2_6PatNetto = New DataColumn("I2_6PatNetto", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_6PatNetto)
            dcI2_7ReddEse = New DataColumn("I2_7ReddEse", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_7ReddEse)
            dcI2_8ReddEse_L232 = New DataColumn("I2_8ReddEse_L232", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_8ReddEse_L232)
            dcI2_9TitDebPub = New DataColumn("I2_9TitDebPub", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_9TitDebPub)
            dcI2_10CreImp = New DataColumn("I2_10CreImp", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_10CreImp)
            dcI2_11RisPos = New DataColumn("I2_11RisPos", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_11RisPos)
            dcI2_12RisNeg = New DataColumn("I2_12RisNeg", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_12RisNeg)
            dcI2_13ImpSos = New DataColumn("I2_13ImpSos", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_13ImpSos)
            dcI2_14ImpSos = New DataColumn("I2_14ImpSos", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_14ImpSos)
            dcI2_15Garanzie = New DataColumn("I2_15Garanzie", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_15Garanzie)
            dcI2_16RispPrec = New DataColumn("I2_16RispPrec", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_16RispPrec)
            dcI2_17ImpSos = New DataColumn("I2_17ImpSos", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_17ImpSos)
            dcI2_18ImpSos = New DataColumn("I2_18ImpSos", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_18ImpSos)
            dcI2_19ImpAcc = New DataColumn("I2_19ImpAcc", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_19ImpAcc)
            dcI2_20CreImp = New DataColumn("I2_20CreImp", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_20CreImp)
            dcI2_21CrTrasf = New DataColumn("I2_21CrTrasf", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_21CrTrasf)
            dcI2_22SaldoVers = New DataColumn("I2_22SaldoVers", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_22SaldoVers)
            dcI2_23CrTrasfLinee = New DataColumn("I2_23CrTrasfLinee", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_23CrTrasfLinee)
            dcI2_24CrResidue = New DataColumn("I2_24CrResidue", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_24CrResidue)
            dcI2_25ResiduoPrec = New DataColumn("I2_25ResiduoPrec", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_25ResiduoPrec)
            dcI2_26RispImp = New DataColumn("I2_26RispImp", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_26RispImp)
            dcI2_27ImpAcc = New DataColumn("I2_27ImpAcc", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_27ImpAcc)
            dcI2_28RispUti = New DataColumn("I2_28RispUti", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI2_28RispUti)
            dcI3_1Denom = New DataColumn("I3_1Denom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcI3_1Denom.MaxLength = 55
            MyBase.Columns.Add(dcI3_1Denom)
            dcI3_2PatNetto = New DataColumn("I3_2PatNetto", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_2PatNetto)
            dcI3_3ImpSosRedNoEse = New DataColumn("I3_3ImpSosRedNoEse", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_3ImpSosRedNoEse)
            dcI3_4Erog = New DataColumn("I3_4Erog", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_4Erog)
            dcI3_5Cotr = New DataColumn("I3_5Cotr", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_5Cotr)
            dcI3_6PatNetto = New DataColumn("I3_6PatNetto", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_6PatNetto)
            dcI3_7ReddEse = New DataColumn("I3_7ReddEse", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_7ReddEse)
            dcI3_8ReddEse_L232 = New DataColumn("I3_8ReddEse_L232", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_8ReddEse_L232)
            dcI3_9TitDebPub = New DataColumn("I3_9TitDebPub", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_9TitDebPub)
            dcI3_10CreImp = New DataColumn("I3_10CreImp", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_10CreImp)
            dcI3_11RisPos = New DataColumn("I3_11RisPos", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_11RisPos)
            dcI3_12RisNeg = New DataColumn("I3_12RisNeg", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_12RisNeg)
            dcI3_13ImpSos = New DataColumn("I3_13ImpSos", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_13ImpSos)
            dcI3_14ImpSos = New DataColumn("I3_14ImpSos", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_14ImpSos)
            dcI3_15Garanzie = New DataColumn("I3_15Garanzie", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_15Garanzie)
            dcI3_16RispPrec = New DataColumn("I3_16RispPrec", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_16RispPrec)
            dcI3_17ImpSos = New DataColumn("I3_17ImpSos", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_17ImpSos)
            dcI3_18ImpSos = New DataColumn("I3_18ImpSos", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_18ImpSos)
            dcI3_19ImpAcc = New DataColumn("I3_19ImpAcc", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_19ImpAcc)
            dcI3_20CreImp = New DataColumn("I3_20CreImp", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_20CreImp)
            dcI3_21CrTrasf = New DataColumn("I3_21CrTrasf", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_21CrTrasf)
            dcI3_22SaldoVers = New DataColumn("I3_22SaldoVers", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_22SaldoVers)
            dcI3_23CrTrasfLinee = New DataColumn("I3_23CrTrasfLinee", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_23CrTrasfLinee)
            dcI3_24CrResidue = New DataColumn("I3_24CrResidue", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_24CrResidue)
            dcI3_25ResiduoPrec = New DataColumn("I3_25ResiduoPrec", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_25ResiduoPrec)
            dcI3_26RispImp = New DataColumn("I3_26RispImp", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_26RispImp)
            dcI3_27ImpAcc = New DataColumn("I3_27ImpAcc", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_27ImpAcc)
            dcI3_28RispUti = New DataColumn("I3_28RispUti", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI3_28RispUti)
            dcI10_1RisPos_11 = New DataColumn("I10_1RisPos_11", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI10_1RisPos_11)
            dcI10_2RisNeg_11 = New DataColumn("I10_2RisNeg_11", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI10_2RisNeg_11)
            dcI10_3ImpSos_11 = New DataColumn("I10_3ImpSos_11", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI10_3ImpSos_11)
            dcI10_4RisNeg_11 = New DataColumn("I10_4RisNeg_11", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI10_4RisNeg_11)
            dcI11_1RisPos_12 = New DataColumn("I11_1RisPos_12", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI11_1RisPos_12)
            dcI11_2RisNeg_12 = New DataColumn("I11_2RisNeg_12", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI11_2RisNeg_12)
            dcI11_3ImpSos_12 = New DataColumn("I11_3ImpSos_12", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI11_3ImpSos_12)
            dcI11_4RisNeg_12 = New DataColumn("I11_4RisNeg_12", GetType(Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI11_4RisNeg_12)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSys_UserNumber)
            Me.Constraints.Add(New UniqueConstraint("Uqc760_185", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub

#End Region

#Region " Column Properties "

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property I1_DataColumn() As DataColumn
            Get
                Return dcI1_Data
            End Get
        End Property

        Public ReadOnly Property I1_NumAlboColumn() As DataColumn
            Get
                Return dcI1_NumAlbo
            End Get
        End Property

        Public ReadOnly Property I2_1DenomColumn() As DataColumn
            Get
                Return dcI2_1Denom
            End Get
        End Property

        Public ReadOnly Property I2_2PatNettoColumn() As DataColumn
            Get
                Return dcI2_2PatNetto
            End Get
        End Property

        Public ReadOnly Property I2_3ImpSosRedNoEseColumn() As DataColumn
            Get
                Return dcI2_3ImpSosRedNoEse
            End Get
        End Property

        Public ReadOnly Property I2_4ErogColumn() As DataColumn
            Get
                Return dcI2_4Erog
            End Get
        End Property

        Public ReadOnly Property I2_5CotrColumn() As DataColumn
            Get
                Return dcI2_5Cotr
            End Get
        End Property

        Public ReadOnly Property I2_6PatNettoColumn() As DataColumn
            Get
                Return dcI2_6PatNetto
            End Get
        End Property

        Public ReadOnly Property I2_7ReddEseColumn() As DataColumn
            Get
                Return dcI2_7ReddEse
            End Get
        End Property

        Public ReadOnly Property I2_8ReddEse_L232Column() As DataColumn
            Get
                Return dcI2_8ReddEse_L232
            End Get
        End Property

        Public ReadOnly Property I2_9TitDebPubColumn() As DataColumn
            Get
                Return dcI2_9TitDebPub
            End Get
        End Property

        Public ReadOnly Property I2_10CreImpColumn() As DataColumn
            Get
                Return dcI2_10CreImp
            End Get
        End Property

        Public ReadOnly Property I2_11RisPosColumn() As DataColumn
            Get
                Return dcI2_11RisPos
            End Get
        End Property

        Public ReadOnly Property I2_12RisNegColumn() As DataColumn
            Get
                Return dcI2_12RisNeg
            End Get
        End Property

        Public ReadOnly Property I2_13ImpSosColumn() As DataColumn
            Get
                Return dcI2_13ImpSos
            End Get
        End Property

        Public ReadOnly Property I2_14ImpSosColumn() As DataColumn
            Get
                Return dcI2_14ImpSos
            End Get
        End Property

        Public ReadOnly Property I2_15GaranzieColumn() As DataColumn
            Get
                Return dcI2_15Garanzie
            End Get
        End Property

        Public ReadOnly Property I2_16RispPrecColumn() As DataColumn
            Get
                Return dcI2_16RispPrec
            End Get
        End Property

        Public ReadOnly Property I2_17ImpSosColumn() As DataColumn
            Get
                Return dcI2_17ImpSos
            End Get
        End Property

        Public ReadOnly Property I2_18ImpSosColumn() As DataColumn
            Get
                Return dcI2_18ImpSos
            End Get
        End Property

        Public ReadOnly Property I2_19ImpAccColumn() As DataColumn
            Get
                Return dcI2_19ImpAcc
            End Get
        End Property

        Public ReadOnly Property I2_20CreImpColumn() As DataColumn
            Get
                Return dcI2_20CreImp
            End Get
        End Property

        Public ReadOnly Property I2_21CrTrasfColumn() As DataColumn
            Get
                Return dcI2_21CrTrasf
            End Get
        End Property

        Public ReadOnly Property I2_22SaldoVersColumn() As DataColumn
            Get
                Return dcI2_22SaldoVers
            End Get
        End Property

        Public ReadOnly Property I2_23CrTrasfLineeColumn() As DataColumn
            Get
                Return dcI2_23CrTrasfLinee
            End Get
        End Property

        Public ReadOnly Property I2_24CrResidueColumn() As DataColumn
            Get
                Return dcI2_24CrResidue
            End Get
        End Property

        Public ReadOnly Property I2_25ResiduoPrecColumn() As DataColumn
            Get
                Return dcI2_25ResiduoPrec
            End Get
        End Property

        Public ReadOnly Property I2_26RispImpColumn() As DataColumn
            Get
                Return dcI2_26RispImp
            End Get
        End Property

        Public ReadOnly Property I2_27ImpAccColumn() As DataColumn
            Get
                Return dcI2_27ImpAcc
            End Get
        End Property

        Public ReadOnly Property I2_28RispUtiColumn() As DataColumn
            Get
                Return dcI2_28RispUti
            End Get
        End Property

        Public ReadOnly Property I3_1DenomColumn() As DataColumn
            Get
                Return dcI3_1Denom
            End Get
        End Property

        Public ReadOnly Property I3_2PatNettoColumn() As DataColumn
            Get
                Return dcI3_2PatNetto
            End Get
        End Property

        Public ReadOnly Property I3_3ImpSosRedNoEseColumn() As DataColumn
            Get
                Return dcI3_3ImpSosRedNoEse
            End Get
        End Property

        Public ReadOnly Property I3_4ErogColumn() As DataColumn
            Get
                Return dcI3_4Erog
            End Get
        End Property

        Public ReadOnly Property I3_5CotrColumn() As DataColumn
            Get
                Return dcI3_5Cotr
            End Get
        End Property

        Public ReadOnly Property I3_6PatNettoColumn() As DataColumn
            Get
                Return dcI3_6PatNetto
            End Get
        End Property

        Public ReadOnly Property I3_7ReddEseColumn() As DataColumn
            Get
                Return dcI3_7ReddEse
            End Get
        End Property

        Public ReadOnly Property I3_8ReddEse_L232Column() As DataColumn
            Get
                Return dcI3_8ReddEse_L232
            End Get
        End Property

        Public ReadOnly Property I3_9TitDebPubColumn() As DataColumn
            Get
                Return dcI3_9TitDebPub
            End Get
        End Property

        Public ReadOnly Property I3_10CreImpColumn() As DataColumn
            Get
                Return dcI3_10CreImp
            End Get
        End Property

        Public ReadOnly Property I3_11RisPosColumn() As DataColumn
            Get
                Return dcI3_11RisPos
            End Get
        End Property

        Public ReadOnly Property I3_12RisNegColumn() As DataColumn
            Get
                Return dcI3_12RisNeg
            End Get
        End Property

        Public ReadOnly Property I3_13ImpSosColumn() As DataColumn
            Get
                Return dcI3_13ImpSos
            End Get
        End Property

        Public ReadOnly Property I3_14ImpSosColumn() As DataColumn
            Get
                Return dcI3_14ImpSos
            End Get
        End Property

        Public ReadOnly Property I3_15GaranzieColumn() As DataColumn
            Get
                Return dcI3_15Garanzie
            End Get
        End Property

        Public ReadOnly Property I3_16RispPrecColumn() As DataColumn
            Get
                Return dcI3_16RispPrec
            End Get
        End Property

        Public ReadOnly Property I3_17ImpSosColumn() As DataColumn
            Get
                Return dcI3_17ImpSos
            End Get
        End Property

        Public ReadOnly Property I3_18ImpSosColumn() As DataColumn
            Get
                Return dcI3_18ImpSos
            End Get
        End Property

        Public ReadOnly Property I3_19ImpAccColumn() As DataColumn
            Get
                Return dcI3_19ImpAcc
            End Get
        End Property

        Public ReadOnly Property I3_20CreImpColumn() As DataColumn
            Get
                Return dcI3_20CreImp
            End Get
        End Property

        Public ReadOnly Property I3_21CrTrasfColumn() As DataColumn
            Get
                Return dcI3_21CrTrasf
            End Get
        End Property

        Public ReadOnly Property I3_22SaldoVersColumn() As DataColumn
            Get
                Return dcI3_22SaldoVers
            End Get
        End Property

        Public ReadOnly Property I3_23CrTrasfLineeColumn() As DataColumn
            Get
                Return dcI3_23CrTrasfLinee
            End Get
        End Property

        Public ReadOnly Property I3_24CrResidueColumn() As DataColumn
            Get
                Return dcI3_24CrResidue
            End Get
        End Property

        Public ReadOnly Property I3_25ResiduoPrecColumn() As DataColumn
            Get
                Return dcI3_25ResiduoPrec
            End Get
        End Property

        Public ReadOnly Property I3_26RispImpColumn() As DataColumn
            Get
                Return dcI3_26RispImp
            End Get
        End Property

        Public ReadOnly Property I3_27ImpAccColumn() As DataColumn
            Get
                Return dcI3_27ImpAcc
            End Get
        End Property

        Public ReadOnly Property I3_28RispUtiColumn() As DataColumn
            Get
                Return dcI3_28RispUti
            End Get
        End Property

        Public ReadOnly Property I10_1RisPos_11Column() As DataColumn
            Get
                Return dcI10_1RisPos_11
            End Get
        End Property

        Public ReadOnly Property I10_2RisNeg_11Column() As DataColumn
            Get
                Return dcI10_2RisNeg_11
            End Get
        End Property

        Public ReadOnly Property I10_3ImpSos_11Column() As DataColumn
            Get
                Return dcI10_3ImpSos_11
            End Get
        End Property

        Public ReadOnly Property I10_4RisNeg_11Column() As DataColumn
            Get
                Return dcI10_4RisNeg_11
            End Get
        End Property

        Public ReadOnly Property I11_1RisPos_12Column() As DataColumn
            Get
                Return dcI11_1RisPos_12
            End Get
        End Property

        Public ReadOnly Property I11_2RisNeg_12Column() As DataColumn
            Get
                Return dcI11_2RisNeg_12
            End Get
        End Property

        Public ReadOnly Property I11_3ImpSos_12Column() As DataColumn
            Get
                Return dcI11_3ImpSos_12
            End Get
        End Property

        Public ReadOnly Property I11_4RisNeg_12Column() As DataColumn
            Get
                Return dcI11_4RisNeg_12
            End Get
        End Property

		Public ReadOnly Property Sys_IdentityColumn() As DataColumn
			Get
				Return dcSys_Identity
			End Get
		End Property

		Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
			Get
				Return dcSys_ProcessId
			End Get
		End Property

		Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
			Get
				Return dcSys_UserNumber
			End Get
		End Property

#End Region

#Region " Row Access "

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public ReadOnly Property Item(ByVal index As Integer) As _760_185Row
            Get
                Return CType(Me.Rows(index), _760_185Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _760_185DataTable = CType(MyBase.Clone, _760_185DataTable)
            cln.InitVars()
            Return cln
        End Function

#End Region

#Region " Add and Remove Rows "

        Public Function New_760_185Row() As _760_185Row
            Return CType(Me.NewRow, _760_185Row)
        End Function

        Public Sub Remove_760_185Row(ByVal row As _760_185Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_185Row(ByVal row As _760_185Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

#End Region

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_185Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_185Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_185Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_185Row)
        End Function

    End Class

#End Region

#Region " ROW "
    <DebuggerStepThrough()> _
    Public Class _760_185Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Declare"

        Private dt760_185 As _760_185DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)

            MyBase.New(rb)
            '***..Assegna alla variabile la tabella di riferimento
            dt760_185 = CType(Me.Table, _760_185DataTable)

        End Sub

#End Region


#Region " Get/Set CAMPI"
        '--PROPRIETA'

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_185.FLAGColumn), dt760_185.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_185.FLAGColumn), Value, dt760_185.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_185.ChiavePadreColumn), dt760_185.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_185.ChiavePadreColumn), Value, dt760_185.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_185.ChiaveCustomColumn), dt760_185.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_185.ChiaveCustomColumn), Value, dt760_185.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_185.ChiaveMovColumn), dt760_185.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_185.ChiaveMovColumn), Value, dt760_185.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property I1_Data() As String
            Get
                Return GetFieldString(Me(dt760_185.I1_DataColumn), dt760_185.I1_DataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_185.I1_DataColumn), Value, dt760_185.I1_DataColumn.ColumnName)
            End Set
        End Property

        Public Property I1_NumAlbo() As String
            Get
                Return GetFieldString(Me(dt760_185.I1_NumAlboColumn), dt760_185.I1_NumAlboColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_185.I1_NumAlboColumn), Value, dt760_185.I1_NumAlboColumn.ColumnName)
            End Set
        End Property

        Public Property I2_1Denom() As String
            Get
                Return GetFieldString(Me(dt760_185.I2_1DenomColumn), dt760_185.I2_1DenomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_185.I2_1DenomColumn), Value, dt760_185.I2_1DenomColumn.ColumnName)
            End Set
        End Property

        Public Property I2_2PatNetto() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_2PatNettoColumn), dt760_185.I2_2PatNettoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_2PatNettoColumn), Value, dt760_185.I2_2PatNettoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_2PatNetto(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_2PatNettoColumn), dt760_185.I2_2PatNettoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_3ImpSosRedNoEse() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_3ImpSosRedNoEseColumn), dt760_185.I2_3ImpSosRedNoEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_3ImpSosRedNoEseColumn), Value, dt760_185.I2_3ImpSosRedNoEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_3ImpSosRedNoEse(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_3ImpSosRedNoEseColumn), dt760_185.I2_3ImpSosRedNoEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_4Erog() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_4ErogColumn), dt760_185.I2_4ErogColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_4ErogColumn), Value, dt760_185.I2_4ErogColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_4Erog(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_4ErogColumn), dt760_185.I2_4ErogColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_5Cotr() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_5CotrColumn), dt760_185.I2_5CotrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_5CotrColumn), Value, dt760_185.I2_5CotrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_5Cotr(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_5CotrColumn), dt760_185.I2_5CotrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_6PatNetto() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_6PatNettoColumn), dt760_185.I2_6PatNettoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_6PatNettoColumn), Value, dt760_185.I2_6PatNettoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_6PatNetto(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_6PatNettoColumn), dt760_185.I2_6PatNettoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_7ReddEse() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_7ReddEseColumn), dt760_185.I2_7ReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_7ReddEseColumn), Value, dt760_185.I2_7ReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_7ReddEse(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_7ReddEseColumn), dt760_185.I2_7ReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_8ReddEse_L232() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_8ReddEse_L232Column), dt760_185.I2_8ReddEse_L232Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_8ReddEse_L232Column), Value, dt760_185.I2_8ReddEse_L232Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_8ReddEse_L232(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_8ReddEse_L232Column), dt760_185.I2_8ReddEse_L232Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_9TitDebPub() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_9TitDebPubColumn), dt760_185.I2_9TitDebPubColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_9TitDebPubColumn), Value, dt760_185.I2_9TitDebPubColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_9TitDebPub(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_9TitDebPubColumn), dt760_185.I2_9TitDebPubColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_10CreImp() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_10CreImpColumn), dt760_185.I2_10CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_10CreImpColumn), Value, dt760_185.I2_10CreImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_10CreImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_10CreImpColumn), dt760_185.I2_10CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_11RisPos() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_11RisPosColumn), dt760_185.I2_11RisPosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_11RisPosColumn), Value, dt760_185.I2_11RisPosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_11RisPos(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_11RisPosColumn), dt760_185.I2_11RisPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_12RisNeg() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_12RisNegColumn), dt760_185.I2_12RisNegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_12RisNegColumn), Value, dt760_185.I2_12RisNegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_12RisNeg(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_12RisNegColumn), dt760_185.I2_12RisNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_13ImpSos() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_13ImpSosColumn), dt760_185.I2_13ImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_13ImpSosColumn), Value, dt760_185.I2_13ImpSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_13ImpSos(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_13ImpSosColumn), dt760_185.I2_13ImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_14ImpSos() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_14ImpSosColumn), dt760_185.I2_14ImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_14ImpSosColumn), Value, dt760_185.I2_14ImpSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_14ImpSos(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_14ImpSosColumn), dt760_185.I2_14ImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_15Garanzie() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_15GaranzieColumn), dt760_185.I2_15GaranzieColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_15GaranzieColumn), Value, dt760_185.I2_15GaranzieColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_15Garanzie(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_15GaranzieColumn), dt760_185.I2_15GaranzieColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_16RispPrec() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_16RispPrecColumn), dt760_185.I2_16RispPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_16RispPrecColumn), Value, dt760_185.I2_16RispPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_16RispPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_16RispPrecColumn), dt760_185.I2_16RispPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_17ImpSos() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_17ImpSosColumn), dt760_185.I2_17ImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_17ImpSosColumn), Value, dt760_185.I2_17ImpSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_17ImpSos(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_17ImpSosColumn), dt760_185.I2_17ImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_18ImpSos() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_18ImpSosColumn), dt760_185.I2_18ImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_18ImpSosColumn), Value, dt760_185.I2_18ImpSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_18ImpSos(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_18ImpSosColumn), dt760_185.I2_18ImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_19ImpAcc() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_19ImpAccColumn), dt760_185.I2_19ImpAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_19ImpAccColumn), Value, dt760_185.I2_19ImpAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_19ImpAcc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_19ImpAccColumn), dt760_185.I2_19ImpAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_20CreImp() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_20CreImpColumn), dt760_185.I2_20CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_20CreImpColumn), Value, dt760_185.I2_20CreImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_20CreImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_20CreImpColumn), dt760_185.I2_20CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_21CrTrasf() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_21CrTrasfColumn), dt760_185.I2_21CrTrasfColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_21CrTrasfColumn), Value, dt760_185.I2_21CrTrasfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_21CrTrasf(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_21CrTrasfColumn), dt760_185.I2_21CrTrasfColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_22SaldoVers() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_22SaldoVersColumn), dt760_185.I2_22SaldoVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_22SaldoVersColumn), Value, dt760_185.I2_22SaldoVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_22SaldoVers(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_22SaldoVersColumn), dt760_185.I2_22SaldoVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_23CrTrasfLinee() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_23CrTrasfLineeColumn), dt760_185.I2_23CrTrasfLineeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_23CrTrasfLineeColumn), Value, dt760_185.I2_23CrTrasfLineeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_23CrTrasfLinee(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_23CrTrasfLineeColumn), dt760_185.I2_23CrTrasfLineeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_24CrResidue() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_24CrResidueColumn), dt760_185.I2_24CrResidueColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_24CrResidueColumn), Value, dt760_185.I2_24CrResidueColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_24CrResidue(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_24CrResidueColumn), dt760_185.I2_24CrResidueColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_25ResiduoPrec() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_25ResiduoPrecColumn), dt760_185.I2_25ResiduoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_25ResiduoPrecColumn), Value, dt760_185.I2_25ResiduoPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_25ResiduoPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_25ResiduoPrecColumn), dt760_185.I2_25ResiduoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_26RispImp() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_26RispImpColumn), dt760_185.I2_26RispImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_26RispImpColumn), Value, dt760_185.I2_26RispImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_26RispImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_26RispImpColumn), dt760_185.I2_26RispImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_27ImpAcc() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_27ImpAccColumn), dt760_185.I2_27ImpAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_27ImpAccColumn), Value, dt760_185.I2_27ImpAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_27ImpAcc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_27ImpAccColumn), dt760_185.I2_27ImpAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I2_28RispUti() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_28RispUtiColumn), dt760_185.I2_28RispUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I2_28RispUtiColumn), Value, dt760_185.I2_28RispUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I2_28RispUti(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I2_28RispUtiColumn), dt760_185.I2_28RispUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_1Denom() As String
            Get
                Return GetFieldString(Me(dt760_185.I3_1DenomColumn), dt760_185.I3_1DenomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_185.I3_1DenomColumn), Value, dt760_185.I3_1DenomColumn.ColumnName)
            End Set
        End Property

        Public Property I3_2PatNetto() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_2PatNettoColumn), dt760_185.I3_2PatNettoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_2PatNettoColumn), Value, dt760_185.I3_2PatNettoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_2PatNetto(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_2PatNettoColumn), dt760_185.I3_2PatNettoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_3ImpSosRedNoEse() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_3ImpSosRedNoEseColumn), dt760_185.I3_3ImpSosRedNoEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_3ImpSosRedNoEseColumn), Value, dt760_185.I3_3ImpSosRedNoEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_3ImpSosRedNoEse(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_3ImpSosRedNoEseColumn), dt760_185.I3_3ImpSosRedNoEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_4Erog() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_4ErogColumn), dt760_185.I3_4ErogColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_4ErogColumn), Value, dt760_185.I3_4ErogColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_4Erog(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_4ErogColumn), dt760_185.I3_4ErogColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_5Cotr() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_5CotrColumn), dt760_185.I3_5CotrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_5CotrColumn), Value, dt760_185.I3_5CotrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_5Cotr(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_5CotrColumn), dt760_185.I3_5CotrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_6PatNetto() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_6PatNettoColumn), dt760_185.I3_6PatNettoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_6PatNettoColumn), Value, dt760_185.I3_6PatNettoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_6PatNetto(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_6PatNettoColumn), dt760_185.I3_6PatNettoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_7ReddEse() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_7ReddEseColumn), dt760_185.I3_7ReddEseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_7ReddEseColumn), Value, dt760_185.I3_7ReddEseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_7ReddEse(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_7ReddEseColumn), dt760_185.I3_7ReddEseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_8ReddEse_L232() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_8ReddEse_L232Column), dt760_185.I3_8ReddEse_L232Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_8ReddEse_L232Column), Value, dt760_185.I3_8ReddEse_L232Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_8ReddEse_L232(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_8ReddEse_L232Column), dt760_185.I3_8ReddEse_L232Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_9TitDebPub() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_9TitDebPubColumn), dt760_185.I3_9TitDebPubColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_9TitDebPubColumn), Value, dt760_185.I3_9TitDebPubColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_9TitDebPub(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_9TitDebPubColumn), dt760_185.I3_9TitDebPubColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_10CreImp() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_10CreImpColumn), dt760_185.I3_10CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_10CreImpColumn), Value, dt760_185.I3_10CreImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_10CreImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_10CreImpColumn), dt760_185.I3_10CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_11RisPos() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_11RisPosColumn), dt760_185.I3_11RisPosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_11RisPosColumn), Value, dt760_185.I3_11RisPosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_11RisPos(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_11RisPosColumn), dt760_185.I3_11RisPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_12RisNeg() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_12RisNegColumn), dt760_185.I3_12RisNegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_12RisNegColumn), Value, dt760_185.I3_12RisNegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_12RisNeg(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_12RisNegColumn), dt760_185.I3_12RisNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_13ImpSos() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_13ImpSosColumn), dt760_185.I3_13ImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_13ImpSosColumn), Value, dt760_185.I3_13ImpSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_13ImpSos(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_13ImpSosColumn), dt760_185.I3_13ImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_14ImpSos() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_14ImpSosColumn), dt760_185.I3_14ImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_14ImpSosColumn), Value, dt760_185.I3_14ImpSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_14ImpSos(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_14ImpSosColumn), dt760_185.I3_14ImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_15Garanzie() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_15GaranzieColumn), dt760_185.I3_15GaranzieColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_15GaranzieColumn), Value, dt760_185.I3_15GaranzieColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_15Garanzie(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_15GaranzieColumn), dt760_185.I3_15GaranzieColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_16RispPrec() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_16RispPrecColumn), dt760_185.I3_16RispPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_16RispPrecColumn), Value, dt760_185.I3_16RispPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_16RispPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_16RispPrecColumn), dt760_185.I3_16RispPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_17ImpSos() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_17ImpSosColumn), dt760_185.I3_17ImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_17ImpSosColumn), Value, dt760_185.I3_17ImpSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_17ImpSos(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_17ImpSosColumn), dt760_185.I3_17ImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_18ImpSos() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_18ImpSosColumn), dt760_185.I3_18ImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_18ImpSosColumn), Value, dt760_185.I3_18ImpSosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_18ImpSos(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_18ImpSosColumn), dt760_185.I3_18ImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_19ImpAcc() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_19ImpAccColumn), dt760_185.I3_19ImpAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_19ImpAccColumn), Value, dt760_185.I3_19ImpAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_19ImpAcc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_19ImpAccColumn), dt760_185.I3_19ImpAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_20CreImp() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_20CreImpColumn), dt760_185.I3_20CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_20CreImpColumn), Value, dt760_185.I3_20CreImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_20CreImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_20CreImpColumn), dt760_185.I3_20CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_21CrTrasf() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_21CrTrasfColumn), dt760_185.I3_21CrTrasfColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_21CrTrasfColumn), Value, dt760_185.I3_21CrTrasfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_21CrTrasf(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_21CrTrasfColumn), dt760_185.I3_21CrTrasfColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_22SaldoVers() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_22SaldoVersColumn), dt760_185.I3_22SaldoVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_22SaldoVersColumn), Value, dt760_185.I3_22SaldoVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_22SaldoVers(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_22SaldoVersColumn), dt760_185.I3_22SaldoVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_23CrTrasfLinee() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_23CrTrasfLineeColumn), dt760_185.I3_23CrTrasfLineeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_23CrTrasfLineeColumn), Value, dt760_185.I3_23CrTrasfLineeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_23CrTrasfLinee(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_23CrTrasfLineeColumn), dt760_185.I3_23CrTrasfLineeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_24CrResidue() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_24CrResidueColumn), dt760_185.I3_24CrResidueColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_24CrResidueColumn), Value, dt760_185.I3_24CrResidueColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_24CrResidue(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_24CrResidueColumn), dt760_185.I3_24CrResidueColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_25ResiduoPrec() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_25ResiduoPrecColumn), dt760_185.I3_25ResiduoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_25ResiduoPrecColumn), Value, dt760_185.I3_25ResiduoPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_25ResiduoPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_25ResiduoPrecColumn), dt760_185.I3_25ResiduoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_26RispImp() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_26RispImpColumn), dt760_185.I3_26RispImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_26RispImpColumn), Value, dt760_185.I3_26RispImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_26RispImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_26RispImpColumn), dt760_185.I3_26RispImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_27ImpAcc() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_27ImpAccColumn), dt760_185.I3_27ImpAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_27ImpAccColumn), Value, dt760_185.I3_27ImpAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_27ImpAcc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_27ImpAccColumn), dt760_185.I3_27ImpAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I3_28RispUti() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_28RispUtiColumn), dt760_185.I3_28RispUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I3_28RispUtiColumn), Value, dt760_185.I3_28RispUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I3_28RispUti(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I3_28RispUtiColumn), dt760_185.I3_28RispUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I10_1RisPos_11() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I10_1RisPos_11Column), dt760_185.I10_1RisPos_11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I10_1RisPos_11Column), Value, dt760_185.I10_1RisPos_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I10_1RisPos_11(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I10_1RisPos_11Column), dt760_185.I10_1RisPos_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I10_2RisNeg_11() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I10_2RisNeg_11Column), dt760_185.I10_2RisNeg_11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I10_2RisNeg_11Column), Value, dt760_185.I10_2RisNeg_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I10_2RisNeg_11(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I10_2RisNeg_11Column), dt760_185.I10_2RisNeg_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I10_3ImpSos_11() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I10_3ImpSos_11Column), dt760_185.I10_3ImpSos_11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I10_3ImpSos_11Column), Value, dt760_185.I10_3ImpSos_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I10_3ImpSos_11(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I10_3ImpSos_11Column), dt760_185.I10_3ImpSos_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I10_4RisNeg_11() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I10_4RisNeg_11Column), dt760_185.I10_4RisNeg_11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I10_4RisNeg_11Column), Value, dt760_185.I10_4RisNeg_11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I10_4RisNeg_11(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I10_4RisNeg_11Column), dt760_185.I10_4RisNeg_11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I11_1RisPos_12() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I11_1RisPos_12Column), dt760_185.I11_1RisPos_12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I11_1RisPos_12Column), Value, dt760_185.I11_1RisPos_12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I11_1RisPos_12(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I11_1RisPos_12Column), dt760_185.I11_1RisPos_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I11_2RisNeg_12() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I11_2RisNeg_12Column), dt760_185.I11_2RisNeg_12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I11_2RisNeg_12Column), Value, dt760_185.I11_2RisNeg_12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I11_2RisNeg_12(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I11_2RisNeg_12Column), dt760_185.I11_2RisNeg_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I11_3ImpSos_12() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I11_3ImpSos_12Column), dt760_185.I11_3ImpSos_12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I11_3ImpSos_12Column), Value, dt760_185.I11_3ImpSos_12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I11_3ImpSos_12(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I11_3ImpSos_12Column), dt760_185.I11_3ImpSos_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I11_4RisNeg_12() As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I11_4RisNeg_12Column), dt760_185.I11_4RisNeg_12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_185.I11_4RisNeg_12Column), Value, dt760_185.I11_4RisNeg_12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I11_4RisNeg_12(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_185.I11_4RisNeg_12Column), dt760_185.I11_4RisNeg_12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_185.Sys_IdentityColumn), dt760_185.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_185.Sys_IdentityColumn), Value, dt760_185.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

		Public Property Sys_ProcessId() As Integer
			Get
				Return GetFieldInt(Me(dt760_185.Sys_ProcessIdColumn), dt760_185.Sys_ProcessIdColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				SetField(Me(dt760_185.Sys_ProcessIdColumn), Value, dt760_185.Sys_ProcessIdColumn.ColumnName)
			End Set
		End Property

		Public Property Sys_UserNumber() As Integer
			Get
				Return GetFieldInt(Me(dt760_185.Sys_UserNumberColumn), dt760_185.Sys_UserNumberColumn.ColumnName)
			End Get
			Set(ByVal Value As Integer)
				SetField(Me(dt760_185.Sys_UserNumberColumn), Value, dt760_185.Sys_UserNumberColumn.ColumnName)
			End Set
		End Property

#End Region

    End Class

#End Region

End Class
