Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_046
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Costruttore "
    ''' <summary>
    ''' Costruttore
    ''' </summary>
    ''' <remarks>
    ''' Inizializzazione della classe
    ''' </remarks>
    Public Sub New()
        MyBase.New()
        InitClass()

    End Sub

#End Region

#Region " Costruttore per la serializzazione "
    ''' <summary>
    ''' Costruttore per la serializzazione
    ''' </summary>
    ''' <remarks>
    ''' Inizializzazione della classe a partire dai dati serializzati
    ''' </remarks>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim ds As DataSet
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            ds = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_046") Is Nothing)) Then
                Me.Tables.Add(New _760_046DataTable(ds.Tables("760_046")))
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
#End Region

#Region " Init "
    ''' <summary>
    ''' InitVars (da utilizzare nel costruttore per la copia dello schema )
    ''' </summary>
    Friend Sub InitVars()
        dt760_046 = CType(Me.Tables("760_046"), _760_046DataTable)
        If Not (dt760_046 Is Nothing) Then dt760_046.InitVars()

    End Sub
    ''' <summary>
    ''' Init
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_046"
        Me.EnforceConstraints = True

        dt760_046 = New _760_046DataTable()
        Me.Tables.Add(dt760_046)

    End Sub

#End Region

#Region " Metodi sovrascrivibili "
    Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

#Region " GetTabellaByType "
    ''' <summary>
    ''' Torna la tabella in base al tipo (da utilizzare in Merge)
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each tabella As System.Data.DataTable In Me.Tables
            If System.Object.Equals(tabella.GetType(), objtype) Then
                Return tabella
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region " DataTable "

    Private dt760_046 As _760_046DataTable

    Public ReadOnly Property _760_046() As _760_046DataTable
        Get
            Return dt760_046
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_046 = CType(MyBase.Clone, ds760_046)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Rappresenta la tabella 760_046 del database BNSTUDIO-2023
    ''' </summary>
    ''' <remarks>
    ''' L'uso del DataTable come wrapper è stato aggiunto in seguito per facilitare le operazioni
    ''' comprendenti più DB diversi e più anni di gestione.
    ''' Si deve sempre accedere ai campi della tabella tramite le property del DataTable invece
    ''' che tramite gli indicizzatori sul record come accadeva in precedenza, anche se l'indicizzatore
    ''' rimane disponibile per ragioni di compatibilità con il codice preesistente.
    ''' </remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_046DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodZFU As DataColumn
        Private dcPerImp As DataColumn
        Private dcDip As DataColumn
        Private dcReddZFU As DataColumn
        Private dcReddZFU_RC As DataColumn
        Private dcReddZFU_RD As DataColumn
        Private dcReddZFU_RE As DataColumn
        Private dcReddZFU_RG As DataColumn
        Private dcReddZFU_RF As DataColumn
        Private dcLimMaxAgev As DataColumn
        Private dcPercAgev As DataColumn
        Private dcReddFruito As DataColumn
        Private dcReddFruito_RC As DataColumn
        Private dcReddFruito_RD As DataColumn
        Private dcReddFruito_RE As DataColumn
        Private dcReddFruito_RH As DataColumn
        Private dcReddFruito_RG As DataColumn
        Private dcReddFruito_RF As DataColumn
        Private dcCodFis As DataColumn
        Private dcAmmAgev As DataColumn
        Private dcAmmUtAcc As DataColumn
        Private dcDifferenza As DataColumn
        Private dcCalcReddFruito As DataColumn
        Private dcReddFruito_Trust03 As DataColumn
        Private dcCalcEccSaldoF24 As DataColumn
        Private dcEccSaldoF24 As DataColumn
        Private dcAmmAgevolazione As DataColumn
        Private dcEccVersSaldo As DataColumn
        Private dcDiffSeguito As DataColumn
        Private dcDiffDaVersare As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_046")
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

            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalcolo = Columns("Calcolo")
            dcCodZFU = Columns("CodZFU")
            dcPerImp = Columns("PerImp")
            dcDip = Columns("Dip")
            dcReddZFU = Columns("ReddZFU")
            dcReddZFU_RC = Columns("ReddZFU_RC")
            dcReddZFU_RD = Columns("ReddZFU_RD")
            dcReddZFU_RE = Columns("ReddZFU_RE")
            dcReddZFU_RG = Columns("ReddZFU_RG")
            dcReddZFU_RF = Columns("ReddZFU_RF")
            dcLimMaxAgev = Columns("LimMaxAgev")
            dcPercAgev = Columns("PercAgev")
            dcReddFruito = Columns("ReddFruito")
            dcReddFruito_RC = Columns("ReddFruito_RC")
            dcReddFruito_RD = Columns("ReddFruito_RD")
            dcReddFruito_RE = Columns("ReddFruito_RE")
            dcReddFruito_RH = Columns("ReddFruito_RH")
            dcReddFruito_RG = Columns("ReddFruito_RG")
            dcReddFruito_RF = Columns("ReddFruito_RF")
            dcCodFis = Columns("CodFis")
            dcAmmAgev = Columns("AmmAgev")
            dcAmmUtAcc = Columns("AmmUtAcc")
            dcDifferenza = Columns("Differenza")
            dcCalcReddFruito = Columns("CalcReddFruito")
            dcReddFruito_Trust03 = Columns("ReddFruito_Trust03")
            dcCalcEccSaldoF24 = Columns("CalcEccSaldoF24")
            dcEccSaldoF24 = Columns("EccSaldoF24")
            dcAmmAgevolazione = Columns("AmmAgevolazione")
            dcEccVersSaldo = Columns("EccVersSaldo")
            dcDiffSeguito = Columns("DiffSeguito")
            dcDiffDaVersare = Columns("DiffDaVersare")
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
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            dcCodZFU = New DataColumn("CodZFU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodZFU.MaxLength = 2
            Columns.Add(dcCodZFU)
            dcPerImp = New DataColumn("PerImp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerImp)
            dcDip = New DataColumn("Dip", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDip)
            dcReddZFU = New DataColumn("ReddZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddZFU)
            dcReddZFU_RC = New DataColumn("ReddZFU_RC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddZFU_RC)
            dcReddZFU_RD = New DataColumn("ReddZFU_RD", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddZFU_RD)
            dcReddZFU_RE = New DataColumn("ReddZFU_RE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddZFU_RE)
            dcReddZFU_RG = New DataColumn("ReddZFU_RG", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddZFU_RG)
            dcReddZFU_RF = New DataColumn("ReddZFU_RF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddZFU_RF)
            dcLimMaxAgev = New DataColumn("LimMaxAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcLimMaxAgev)
            dcPercAgev = New DataColumn("PercAgev", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPercAgev)
            dcReddFruito = New DataColumn("ReddFruito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddFruito)
            dcReddFruito_RC = New DataColumn("ReddFruito_RC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddFruito_RC)
            dcReddFruito_RD = New DataColumn("ReddFruito_RD", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddFruito_RD)
            dcReddFruito_RE = New DataColumn("ReddFruito_RE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddFruito_RE)
            dcReddFruito_RH = New DataColumn("ReddFruito_RH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddFruito_RH)
            dcReddFruito_RG = New DataColumn("ReddFruito_RG", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddFruito_RG)
            dcReddFruito_RF = New DataColumn("ReddFruito_RF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddFruito_RF)
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 11
            Columns.Add(dcCodFis)
            dcAmmAgev = New DataColumn("AmmAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAmmAgev)
            dcAmmUtAcc = New DataColumn("AmmUtAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAmmUtAcc)
            dcDifferenza = New DataColumn("Differenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDifferenza)
            dcCalcReddFruito = New DataColumn("CalcReddFruito", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcReddFruito)
            dcReddFruito_Trust03 = New DataColumn("ReddFruito_Trust03", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcReddFruito_Trust03)
            dcCalcEccSaldoF24 = New DataColumn("CalcEccSaldoF24", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcEccSaldoF24)
            dcEccSaldoF24 = New DataColumn("EccSaldoF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccSaldoF24)
            dcAmmAgevolazione = New DataColumn("AmmAgevolazione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcAmmAgevolazione)
            dcEccVersSaldo = New DataColumn("EccVersSaldo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEccVersSaldo)
            dcDiffSeguito = New DataColumn("DiffSeguito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDiffSeguito)
            dcDiffDaVersare = New DataColumn("DiffDaVersare", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDiffDaVersare)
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
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_046", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CodZFUColumn() As DataColumn
            Get
                Return dcCodZFU
            End Get
        End Property

        Public ReadOnly Property PerImpColumn() As DataColumn
            Get
                Return dcPerImp
            End Get
        End Property

        Public ReadOnly Property DipColumn() As DataColumn
            Get
                Return dcDip
            End Get
        End Property

        Public ReadOnly Property ReddZFUColumn() As DataColumn
            Get
                Return dcReddZFU
            End Get
        End Property

        Public ReadOnly Property ReddZFU_RCColumn() As DataColumn
            Get
                Return dcReddZFU_RC
            End Get
        End Property

        Public ReadOnly Property ReddZFU_RDColumn() As DataColumn
            Get
                Return dcReddZFU_RD
            End Get
        End Property

        Public ReadOnly Property ReddZFU_REColumn() As DataColumn
            Get
                Return dcReddZFU_RE
            End Get
        End Property

        Public ReadOnly Property ReddZFU_RGColumn() As DataColumn
            Get
                Return dcReddZFU_RG
            End Get
        End Property

        Public ReadOnly Property ReddZFU_RFColumn() As DataColumn
            Get
                Return dcReddZFU_RF
            End Get
        End Property

        Public ReadOnly Property LimMaxAgevColumn() As DataColumn
            Get
                Return dcLimMaxAgev
            End Get
        End Property

        Public ReadOnly Property PercAgevColumn() As DataColumn
            Get
                Return dcPercAgev
            End Get
        End Property

        Public ReadOnly Property ReddFruitoColumn() As DataColumn
            Get
                Return dcReddFruito
            End Get
        End Property

        Public ReadOnly Property ReddFruito_RCColumn() As DataColumn
            Get
                Return dcReddFruito_RC
            End Get
        End Property

        Public ReadOnly Property ReddFruito_RDColumn() As DataColumn
            Get
                Return dcReddFruito_RD
            End Get
        End Property

        Public ReadOnly Property ReddFruito_REColumn() As DataColumn
            Get
                Return dcReddFruito_RE
            End Get
        End Property

        Public ReadOnly Property ReddFruito_RHColumn() As DataColumn
            Get
                Return dcReddFruito_RH
            End Get
        End Property

        Public ReadOnly Property ReddFruito_RGColumn() As DataColumn
            Get
                Return dcReddFruito_RG
            End Get
        End Property

        Public ReadOnly Property ReddFruito_RFColumn() As DataColumn
            Get
                Return dcReddFruito_RF
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property AmmAgevColumn() As DataColumn
            Get
                Return dcAmmAgev
            End Get
        End Property

        Public ReadOnly Property AmmUtAccColumn() As DataColumn
            Get
                Return dcAmmUtAcc
            End Get
        End Property

        Public ReadOnly Property DifferenzaColumn() As DataColumn
            Get
                Return dcDifferenza
            End Get
        End Property

        Public ReadOnly Property CalcReddFruitoColumn() As DataColumn
            Get
                Return dcCalcReddFruito
            End Get
        End Property

        Public ReadOnly Property ReddFruito_Trust03Column() As DataColumn
            Get
                Return dcReddFruito_Trust03
            End Get
        End Property

        Public ReadOnly Property CalcEccSaldoF24Column() As DataColumn
            Get
                Return dcCalcEccSaldoF24
            End Get
        End Property

        Public ReadOnly Property EccSaldoF24Column() As DataColumn
            Get
                Return dcEccSaldoF24
            End Get
        End Property

        Public ReadOnly Property AmmAgevolazioneColumn() As DataColumn
            Get
                Return dcAmmAgevolazione
            End Get
        End Property

        Public ReadOnly Property EccVersSaldoColumn() As DataColumn
            Get
                Return dcEccVersSaldo
            End Get
        End Property

        Public ReadOnly Property DiffSeguitoColumn() As DataColumn
            Get
                Return dcDiffSeguito
            End Get
        End Property

        Public ReadOnly Property DiffDaVersareColumn() As DataColumn
            Get
                Return dcDiffDaVersare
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_046Row
            Get
                Return CType(Me.Rows(index), _760_046Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _760_046DataTable = CType(MyBase.Clone, _760_046DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_046Row() As _760_046Row
            Return CType(Me.NewRow, _760_046Row)
        End Function

        Public Sub Remove_760_046Row(ByVal row As _760_046Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_046Row(ByVal row As _760_046Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_046Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_046Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_046Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_046Row)
        End Function

    End Class

    ''' <summary>
    ''' Rappresenta i record della tabella 760_046 del database BNSTUDIO-2023
    ''' </summary>
    ''' <remarks>
    ''' L'uso del DataTable come wrapper è stato aggiunto in seguito per facilitare le operazioni
    ''' comprendenti più DB diversi e più anni di gestione.
    ''' Si deve sempre accedere ai campi della tabella tramite le property del DataRow invece
    ''' che tramite gli indicizzatori, anche se l'indicizzatore rimane disponibile 
    ''' per ragioni di compatibilità con il codice preesistente. 
    ''' </remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_046Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_046 As _760_046DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_046 = CType(Me.Table, _760_046DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_046.FLAGColumn), dt760_046.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_046.FLAGColumn), Value, dt760_046.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_046.DatVarColumn), dt760_046.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_046.DatVarColumn), Value, dt760_046.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_046.OraVarColumn), dt760_046.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_046.OraVarColumn), Value, dt760_046.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_046.FlagEditColumn), dt760_046.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_046.FlagEditColumn), Value, dt760_046.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_046.ChiavePadreDicColumn), dt760_046.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_046.ChiavePadreDicColumn), Value, dt760_046.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_046.ChiavePadreCustomColumn), dt760_046.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_046.ChiavePadreCustomColumn), Value, dt760_046.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_046.ChiaveCustomColumn), dt760_046.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_046.ChiaveCustomColumn), Value, dt760_046.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Int16
            Get
                Return GetFieldShort(Me(dt760_046.CalcoloColumn), dt760_046.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Const strmsgErr As String = "Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_046"
                Const strValues As String = "0|1"
                If strValues.Contains(Value.ToString) = False Then
                    MsgBox(String.Format(strmsgErr, Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt760_046.CalcoloColumn), Value, dt760_046.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property CodZFU() As String
            Get
                Return GetFieldString(Me(dt760_046.CodZFUColumn), dt760_046.CodZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_046.CodZFUColumn), Value, dt760_046.CodZFUColumn.ColumnName)
            End Set
        End Property

        Public Property PerImp() As Int16
            Get
                Return GetFieldShort(Me(dt760_046.PerImpColumn), dt760_046.PerImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_046.PerImpColumn), Value, dt760_046.PerImpColumn.ColumnName)
            End Set
        End Property

        Public Property Dip() As Int16
            Get
                Return GetFieldShort(Me(dt760_046.DipColumn), dt760_046.DipColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_046.DipColumn), Value, dt760_046.DipColumn.ColumnName)
            End Set
        End Property

        Public Property ReddZFU() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddZFUColumn), dt760_046.ReddZFUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.ReddZFUColumn), Value, dt760_046.ReddZFUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddZFU(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddZFUColumn), dt760_046.ReddZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddZFU_RC() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddZFU_RCColumn), dt760_046.ReddZFU_RCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.ReddZFU_RCColumn), Value, dt760_046.ReddZFU_RCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddZFU_RC(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddZFU_RCColumn), dt760_046.ReddZFU_RCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddZFU_RD() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddZFU_RDColumn), dt760_046.ReddZFU_RDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.ReddZFU_RDColumn), Value, dt760_046.ReddZFU_RDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddZFU_RD(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddZFU_RDColumn), dt760_046.ReddZFU_RDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddZFU_RE() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddZFU_REColumn), dt760_046.ReddZFU_REColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.ReddZFU_REColumn), Value, dt760_046.ReddZFU_REColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddZFU_RE(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddZFU_REColumn), dt760_046.ReddZFU_REColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddZFU_RG() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddZFU_RGColumn), dt760_046.ReddZFU_RGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.ReddZFU_RGColumn), Value, dt760_046.ReddZFU_RGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddZFU_RG(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddZFU_RGColumn), dt760_046.ReddZFU_RGColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddZFU_RF() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddZFU_RFColumn), dt760_046.ReddZFU_RFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.ReddZFU_RFColumn), Value, dt760_046.ReddZFU_RFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddZFU_RF(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddZFU_RFColumn), dt760_046.ReddZFU_RFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LimMaxAgev() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.LimMaxAgevColumn), dt760_046.LimMaxAgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.LimMaxAgevColumn), Value, dt760_046.LimMaxAgevColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property LimMaxAgev(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.LimMaxAgevColumn), dt760_046.LimMaxAgevColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PercAgev() As Decimal
            Get
                Return GetFieldDec(Me(dt760_046.PercAgevColumn), dt760_046.PercAgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_046.PercAgevColumn), Value, dt760_046.PercAgevColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PercAgev(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_046.PercAgevColumn), dt760_046.PercAgevColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddFruito() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddFruitoColumn), dt760_046.ReddFruitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.ReddFruitoColumn), Value, dt760_046.ReddFruitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddFruito(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddFruitoColumn), dt760_046.ReddFruitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddFruito_RC() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddFruito_RCColumn), dt760_046.ReddFruito_RCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.ReddFruito_RCColumn), Value, dt760_046.ReddFruito_RCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddFruito_RC(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddFruito_RCColumn), dt760_046.ReddFruito_RCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddFruito_RD() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddFruito_RDColumn), dt760_046.ReddFruito_RDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.ReddFruito_RDColumn), Value, dt760_046.ReddFruito_RDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddFruito_RD(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddFruito_RDColumn), dt760_046.ReddFruito_RDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddFruito_RE() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddFruito_REColumn), dt760_046.ReddFruito_REColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.ReddFruito_REColumn), Value, dt760_046.ReddFruito_REColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddFruito_RE(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddFruito_REColumn), dt760_046.ReddFruito_REColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddFruito_RH() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddFruito_RHColumn), dt760_046.ReddFruito_RHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.ReddFruito_RHColumn), Value, dt760_046.ReddFruito_RHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddFruito_RH(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddFruito_RHColumn), dt760_046.ReddFruito_RHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddFruito_RG() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddFruito_RGColumn), dt760_046.ReddFruito_RGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.ReddFruito_RGColumn), Value, dt760_046.ReddFruito_RGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddFruito_RG(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddFruito_RGColumn), dt760_046.ReddFruito_RGColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddFruito_RF() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddFruito_RFColumn), dt760_046.ReddFruito_RFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.ReddFruito_RFColumn), Value, dt760_046.ReddFruito_RFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddFruito_RF(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddFruito_RFColumn), dt760_046.ReddFruito_RFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dt760_046.CodFisColumn), dt760_046.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_046.CodFisColumn), Value, dt760_046.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property AmmAgev() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.AmmAgevColumn), dt760_046.AmmAgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.AmmAgevColumn), Value, dt760_046.AmmAgevColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmAgev(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.AmmAgevColumn), dt760_046.AmmAgevColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AmmUtAcc() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.AmmUtAccColumn), dt760_046.AmmUtAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.AmmUtAccColumn), Value, dt760_046.AmmUtAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmUtAcc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.AmmUtAccColumn), dt760_046.AmmUtAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Differenza() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.DifferenzaColumn), dt760_046.DifferenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.DifferenzaColumn), Value, dt760_046.DifferenzaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Differenza(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.DifferenzaColumn), dt760_046.DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcReddFruito() As Int16
            Get
                Return GetFieldShort(Me(dt760_046.CalcReddFruitoColumn), dt760_046.CalcReddFruitoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_046.CalcReddFruitoColumn), Value, dt760_046.CalcReddFruitoColumn.ColumnName)
            End Set
        End Property

        Public Property ReddFruito_Trust03() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddFruito_Trust03Column), dt760_046.ReddFruito_Trust03Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.ReddFruito_Trust03Column), Value, dt760_046.ReddFruito_Trust03Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddFruito_Trust03(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.ReddFruito_Trust03Column), dt760_046.ReddFruito_Trust03Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcEccSaldoF24() As Int16
            Get
                Return GetFieldShort(Me(dt760_046.CalcEccSaldoF24Column), dt760_046.CalcEccSaldoF24Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_046.CalcEccSaldoF24Column), Value, dt760_046.CalcEccSaldoF24Column.ColumnName)
            End Set
        End Property

        Public Property EccSaldoF24() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.EccSaldoF24Column), dt760_046.EccSaldoF24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.EccSaldoF24Column), Value, dt760_046.EccSaldoF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccSaldoF24(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.EccSaldoF24Column), dt760_046.EccSaldoF24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AmmAgevolazione() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.AmmAgevolazioneColumn), dt760_046.AmmAgevolazioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.AmmAgevolazioneColumn), Value, dt760_046.AmmAgevolazioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmAgevolazione(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.AmmAgevolazioneColumn), dt760_046.AmmAgevolazioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccVersSaldo() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.EccVersSaldoColumn), dt760_046.EccVersSaldoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.EccVersSaldoColumn), Value, dt760_046.EccVersSaldoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccVersSaldo(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.EccVersSaldoColumn), dt760_046.EccVersSaldoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiffSeguito() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.DiffSeguitoColumn), dt760_046.DiffSeguitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.DiffSeguitoColumn), Value, dt760_046.DiffSeguitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffSeguito(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.DiffSeguitoColumn), dt760_046.DiffSeguitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiffDaVersare() As Int64
            Get
                Return GetFieldlong(Me(dt760_046.DiffDaVersareColumn), dt760_046.DiffDaVersareColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_046.DiffDaVersareColumn), Value, dt760_046.DiffDaVersareColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiffDaVersare(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_046.DiffDaVersareColumn), dt760_046.DiffDaVersareColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_046.Sys_NumArcColumn), dt760_046.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_046.Sys_NumArcColumn), Value, dt760_046.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_046.Sys_IdentityColumn), dt760_046.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_046.Sys_IdentityColumn), Value, dt760_046.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_046.Sys_NumDicColumn), dt760_046.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_046.Sys_NumDicColumn), Value, dt760_046.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class


#End Region

End Class
