Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.GlobalDef
Imports Bridator.Framework.Base.Serv_DefBase.Utility

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_421
    Inherits DataSetBase

#Region "Fields"
    Private dt760_421 As _760_421DataTable
#End Region

    '-------------------------------------------------------------------------------
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    '-------------------------------------------------------------------------------
    'FUNZIONE PRIVATA PER LA COMUNICAZIONE REMOTA
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_421") Is Nothing) Then
                Tables.Add(New _760_421DataTable(ds.Tables("760_421")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    '-------------------------------------------------------------------------------
    Friend Sub InitVars()
        dt760_421 = CType(Me.Tables("760_421"), _760_421DataTable)
        If Not (dt760_421 Is Nothing) Then dt760_421.InitVars()
    End Sub

    '-------------------------------------------------------------------------------
    Private Sub InitClass()
        DataSetName = "ds760_421"
        EnforceConstraints = True
        dt760_421 = New _760_421DataTable()
        Tables.Add(dt760_421)
    End Sub

    '-------------------------------------------------------------------------------
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    '-------------------------------------------------------------------------------
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    '-------------------------------------------------------------------------------
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dtTemp As DataTable In Me.Tables
            If dtTemp.GetType.Equals(objtype) Then
                Return dtTemp
            End If
        Next
        Return Nothing
    End Function

#Region "DataTables Properties"
    '-----------------------------------------------------------------------------
    Public ReadOnly Property [_760_421]() As _760_421DataTable
        Get
            Return dt760_421
        End Get
    End Property

#End Region

    '-----------------------------------------------------------------------------
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_421 = CType(MyBase.Clone, ds760_421)
        cln.InitVars()
        Return cln
    End Function

#Region "DataTable 760_421"

    '-------------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_421DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        '-----------------------------------------------------------
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcKeyDic As DataColumn
        Private dcKeyRagSoc As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcKeyCodAnag As DataColumn
        Private dcCompilata As DataColumn
        Private dcCompilata_IRAP As DataColumn
        Private dcChiusa As DataColumn
        Private dcStampata As DataColumn
        Private dcStampata_IRAP As DataColumn
        Private dcScaricata As DataColumn
        Private dcScaricata_IRAP As DataColumn
        Private dcInviata As DataColumn
        Private dcInviata_IRAP As DataColumn
        Private dcAccolta As DataColumn
        Private dcAccolta_IRAP As DataColumn
        Private dcScartata As DataColumn
        Private dcScartata_IRAP As DataColumn
        Private dcTipoDich As DataColumn
        Private dcTipoDich_IRAP As DataColumn
        Private dcControllata As DataColumn
        Private dcControllata_IRAP As DataColumn
        Private dcArchiviata As DataColumn
        Private dcArchiviata_IRAP As DataColumn
        Private dcSocEnte As DataColumn
        Private dcStatoMessaggiRedd As DataColumn
        Private dcStatoMessaggiIrap As DataColumn
        Private dcSimulazione As DataColumn
        Private dcStatoTelDich As DataColumn
        Private dcStatoTelDichIrap As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

#Region "Constructors"
        '-------------------------------------------------------------------------------
        Friend Sub New()
            MyBase.New("760_421")
            InitClass()

            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0

            Me.ProgramNs = "lannodor"
        End Sub

        '-------------------------------------------------------------------------------
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0

            Me.ProgramNs = "lannodor"
        End Sub
#End Region

        '-------------------------------------------------------------------------------
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcKeyDic = Columns("KeyDic")
            dcKeyRagSoc = Columns("KeyRagSoc")
            dcKeyCodFis = Columns("KeyCodFis")
            dcKeyCodAnag = Columns("KeyCodAnag")
            dcCompilata = Columns("Compilata")
            dcCompilata_IRAP = Columns("Compilata_IRAP")
            dcChiusa = Columns("Chiusa")
            dcStampata = Columns("Stampata")
            dcStampata_IRAP = Columns("Stampata_IRAP")
            dcScaricata = Columns("Scaricata")
            dcScaricata_IRAP = Columns("Scaricata_IRAP")
            dcInviata = Columns("Inviata")
            dcInviata_IRAP = Columns("Inviata_IRAP")
            dcAccolta = Columns("Accolta")
            dcAccolta_IRAP = Columns("Accolta_IRAP")
            dcScartata = Columns("Scartata")
            dcScartata_IRAP = Columns("Scartata_IRAP")
            dcTipoDich = Columns("TipoDich")
            dcTipoDich_IRAP = Columns("TipoDich_IRAP")
            dcControllata = Columns("Controllata")
            dcControllata_IRAP = Columns("Controllata_IRAP")
            dcArchiviata = Columns("Archiviata")
            dcArchiviata_IRAP = Columns("Archiviata_IRAP")
            dcSocEnte = Columns("SocEnte")
            dcStatoMessaggiRedd = Columns("StatoMessaggiRedd")
            dcStatoMessaggiIrap = Columns("StatoMessaggiIrap")
            dcSimulazione = Columns("Simulazione")
            dcStatoTelDich = Columns("StatoTelDich")
            dcStatoTelDichIrap = Columns("StatoTelDichIrap")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_ProcessId = Columns("Sys_ProcessId")
            dcSys_UserNumber = Columns("Sys_UserNumber")
        End Sub

        '-------------------------------------------------------------------------------
        Private Sub InitClass()

            'Inizializzazione colonne -----------------------------------------------------

            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            dcKeyDic = New DataColumn("KeyDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyDic.MaxLength = 4
            dcKeyDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyDic)

            dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyRagSoc.MaxLength = 40
            dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyRagSoc)

            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyCodFis.MaxLength = 17
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyCodFis)

            dcKeyCodAnag = New DataColumn("KeyCodAnag", GetType(String), Nothing, System.Data.MappingType.Element)
            dcKeyCodAnag.MaxLength = 12
            dcKeyCodAnag.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyCodAnag)

            dcCompilata = New DataColumn("Compilata", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompilata.MaxLength = 1
            Columns.Add(dcCompilata)

            dcCompilata_IRAP = New DataColumn("Compilata_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCompilata_IRAP.MaxLength = 1
            Columns.Add(dcCompilata_IRAP)

            dcChiusa = New DataColumn("Chiusa", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiusa.MaxLength = 1
            dcChiusa.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiusa)

            dcStampata = New DataColumn("Stampata", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStampata.MaxLength = 1
            Columns.Add(dcStampata)

            dcStampata_IRAP = New DataColumn("Stampata_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcStampata_IRAP.MaxLength = 1
            Columns.Add(dcStampata_IRAP)

            dcScaricata = New DataColumn("Scaricata", GetType(String), Nothing, System.Data.MappingType.Element)
            dcScaricata.MaxLength = 1
            Columns.Add(dcScaricata)

            dcScaricata_IRAP = New DataColumn("Scaricata_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcScaricata_IRAP.MaxLength = 1
            Columns.Add(dcScaricata_IRAP)

            dcInviata = New DataColumn("Inviata", GetType(String), Nothing, System.Data.MappingType.Element)
            dcInviata.MaxLength = 1
            Columns.Add(dcInviata)

            dcInviata_IRAP = New DataColumn("Inviata_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcInviata_IRAP.MaxLength = 1
            Columns.Add(dcInviata_IRAP)

            dcAccolta = New DataColumn("Accolta", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAccolta.MaxLength = 1
            Columns.Add(dcAccolta)

            dcAccolta_IRAP = New DataColumn("Accolta_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAccolta_IRAP.MaxLength = 1
            Columns.Add(dcAccolta_IRAP)

            dcScartata = New DataColumn("Scartata", GetType(String), Nothing, System.Data.MappingType.Element)
            dcScartata.MaxLength = 1
            Columns.Add(dcScartata)

            dcScartata_IRAP = New DataColumn("Scartata_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcScartata_IRAP.MaxLength = 1
            Columns.Add(dcScartata_IRAP)

            dcTipoDich = New DataColumn("TipoDich", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipoDich)

            dcTipoDich_IRAP = New DataColumn("TipoDich_IRAP", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipoDich_IRAP)

            dcControllata = New DataColumn("Controllata", GetType(String), Nothing, System.Data.MappingType.Element)
            dcControllata.MaxLength = 1
            Columns.Add(dcControllata)

            dcControllata_IRAP = New DataColumn("Controllata_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcControllata_IRAP.MaxLength = 1
            Columns.Add(dcControllata_IRAP)

            dcArchiviata = New DataColumn("Archiviata", GetType(String), Nothing, System.Data.MappingType.Element)
            dcArchiviata.MaxLength = 1
            Columns.Add(dcArchiviata)

            dcArchiviata_IRAP = New DataColumn("Archiviata_IRAP", GetType(String), Nothing, System.Data.MappingType.Element)
            dcArchiviata_IRAP.MaxLength = 1
            Columns.Add(dcArchiviata_IRAP)

            dcSocEnte = New DataColumn("SocEnte", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSocEnte)

            dcStatoMessaggiRedd = New DataColumn("StatoMessaggiRedd", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiRedd)

            dcStatoMessaggiIrap = New DataColumn("StatoMessaggiIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoMessaggiIrap)

            dcSimulazione = New DataColumn("Simulazione", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSimulazione.MaxLength = 1
            Columns.Add(dcSimulazione)

            dcStatoTelDich = New DataColumn("StatoTelDich", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoTelDich)

            dcStatoTelDichIrap = New DataColumn("StatoTelDichIrap", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStatoTelDichIrap)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1

            Columns.Add(dcSys_Identity)

            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_ProcessId)

            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_UserNumber)

            Constraints.Add(New UniqueConstraint("Uqc760_421", New DataColumn() {dcKeyDic, dcChiusa, dcSys_ProcessId, dcSys_UserNumber}, True))

        End Sub

#Region " Properties "
        '-------------------------------------------------------------------------------
        Public ReadOnly Property [FLAGColumn]() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [DatVarColumn]() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [OraVarColumn]() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [FlagEditColumn]() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [KeyDicColumn]() As DataColumn
            Get
                Return dcKeyDic
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [KeyRagSocColumn]() As DataColumn
            Get
                Return dcKeyRagSoc
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [KeyCodFisColumn]() As DataColumn
            Get
                Return dcKeyCodFis
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [KeyCodAnagColumn]() As DataColumn
            Get
                Return dcKeyCodAnag
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [CompilataColumn]() As DataColumn
            Get
                Return dcCompilata
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [Compilata_IRAPColumn]() As DataColumn
            Get
                Return dcCompilata_IRAP
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [ChiusaColumn]() As DataColumn
            Get
                Return dcChiusa
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [StampataColumn]() As DataColumn
            Get
                Return dcStampata
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [Stampata_IRAPColumn]() As DataColumn
            Get
                Return dcStampata_IRAP
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [ScaricataColumn]() As DataColumn
            Get
                Return dcScaricata
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [Scaricata_IRAPColumn]() As DataColumn
            Get
                Return dcScaricata_IRAP
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [InviataColumn]() As DataColumn
            Get
                Return dcInviata
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [Inviata_IRAPColumn]() As DataColumn
            Get
                Return dcInviata_IRAP
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [AccoltaColumn]() As DataColumn
            Get
                Return dcAccolta
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [Accolta_IRAPColumn]() As DataColumn
            Get
                Return dcAccolta_IRAP
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [ScartataColumn]() As DataColumn
            Get
                Return dcScartata
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [Scartata_IRAPColumn]() As DataColumn
            Get
                Return dcScartata_IRAP
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [TipoDichColumn]() As DataColumn
            Get
                Return dcTipoDich
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [TipoDich_IRAPColumn]() As DataColumn
            Get
                Return dcTipoDich_IRAP
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [ControllataColumn]() As DataColumn
            Get
                Return dcControllata
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [Controllata_IRAPColumn]() As DataColumn
            Get
                Return dcControllata_IRAP
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [ArchiviataColumn]() As DataColumn
            Get
                Return dcArchiviata
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [Archiviata_IRAPColumn]() As DataColumn
            Get
                Return dcArchiviata_IRAP
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [SocEnteColumn]() As DataColumn
            Get
                Return dcSocEnte
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [StatoMessaggiReddColumn]() As DataColumn
            Get
                Return dcStatoMessaggiRedd
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [StatoMessaggiIrapColumn]() As DataColumn
            Get
                Return dcStatoMessaggiIrap
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [SimulazioneColumn]() As DataColumn
            Get
                Return dcSimulazione
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [StatoTelDichColumn]() As DataColumn
            Get
                Return dcStatoTelDich
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [StatoTelDichIrapColumn]() As DataColumn
            Get
                Return dcStatoTelDichIrap
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [Sys_IdentityColumn]() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [Sys_ProcessIdColumn]() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property [Sys_UserNumberColumn]() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        '-------------------------------------------------------------------------------
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_421Row
            Get
                Return CType(Rows(index), _760_421Row)
            End Get
        End Property
#End Region

#Region " Methods "
        '-------------------------------------------------------------------------------
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_421DataTable = CType(MyBase.Clone(), _760_421DataTable)
            cln.InitVars()
            Return cln
        End Function

        '-------------------------------------------------------------------------------
        Public Function New_760_421Row() As _760_421Row
            Return CType(Me.NewRow, _760_421Row)
        End Function

        '-------------------------------------------------------------------------------
        Public Sub Remove_760_421Row(ByVal row As _760_421Row)
            Me.Rows.Remove(row)
        End Sub

        '-------------------------------------------------------------------------------
        Public Sub Add_760_421Row(ByVal row As _760_421Row)
            Me.Rows.Add(row)
        End Sub

        '-------------------------------------------------------------------------------
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        '-------------------------------------------------------------------------------
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_421Row(builder)
        End Function

        '-------------------------------------------------------------------------------
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_421Row)
        End Function
#End Region

#Region " Finders "
        '-----------------------------------------------
        Public Function FindByKey(ByVal KeyDic As String, ByVal Chiusa As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_421Row
            Return CType(Rows.Find(New Object() {KeyDic, Chiusa, Sys_ProcessId, Sys_UserNumber}), _760_421Row)
        End Function

#End Region

    End Class

    '-------------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_421Row
        Inherits DataRowBase

        '-------------------------------------------------------------------------------
        Private dt760_421 As _760_421DataTable

        '-------------------------------------------------------------------------------
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_421 = CType(Table, _760_421DataTable)
        End Sub

#Region " Properties "
        '-------------------------------------------------------------------------------
        Public Property [FLAG]() As String
            Get
                Return GetFieldString(Me(dt760_421.FLAGColumn), dt760_421.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.FLAGColumn), Value, dt760_421.FLAGColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [DatVar]() As String
            Get
                Return GetFieldString(Me(dt760_421.DatVarColumn), dt760_421.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.DatVarColumn), Value, dt760_421.DatVarColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [OraVar]() As String
            Get
                Return GetFieldString(Me(dt760_421.OraVarColumn), dt760_421.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.OraVarColumn), Value, dt760_421.OraVarColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [FlagEdit]() As String
            Get
                Return GetFieldString(Me(dt760_421.FlagEditColumn), dt760_421.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.FlagEditColumn), Value, dt760_421.FlagEditColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [KeyDic]() As String
            Get
                Return GetFieldString(Me(dt760_421.KeyDicColumn), dt760_421.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.KeyDicColumn), Value, dt760_421.KeyDicColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [KeyRagSoc]() As String
            Get
                Return GetFieldString(Me(dt760_421.KeyRagSocColumn), dt760_421.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.KeyRagSocColumn), Value, dt760_421.KeyRagSocColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [KeyCodFis]() As String
            Get
                Return GetFieldString(Me(dt760_421.KeyCodFisColumn), dt760_421.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.KeyCodFisColumn), Value, dt760_421.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [KeyCodAnag]() As String
            Get
                Return GetFieldString(Me(dt760_421.KeyCodAnagColumn), dt760_421.KeyCodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.KeyCodAnagColumn), Value, dt760_421.KeyCodAnagColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Compilata]() As String
            Get
                Return GetFieldString(Me(dt760_421.CompilataColumn), dt760_421.CompilataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.CompilataColumn), Value, dt760_421.CompilataColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Compilata_IRAP]() As String
            Get
                Return GetFieldString(Me(dt760_421.Compilata_IRAPColumn), dt760_421.Compilata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.Compilata_IRAPColumn), Value, dt760_421.Compilata_IRAPColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Chiusa]() As String
            Get
                Return GetFieldString(Me(dt760_421.ChiusaColumn), dt760_421.ChiusaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.ChiusaColumn), Value, dt760_421.ChiusaColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Stampata]() As String
            Get
                Return GetFieldString(Me(dt760_421.StampataColumn), dt760_421.StampataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.StampataColumn), Value, dt760_421.StampataColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Stampata_IRAP]() As String
            Get
                Return GetFieldString(Me(dt760_421.Stampata_IRAPColumn), dt760_421.Stampata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.Stampata_IRAPColumn), Value, dt760_421.Stampata_IRAPColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Scaricata]() As String
            Get
                Return GetFieldString(Me(dt760_421.ScaricataColumn), dt760_421.ScaricataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.ScaricataColumn), Value, dt760_421.ScaricataColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Scaricata_IRAP]() As String
            Get
                Return GetFieldString(Me(dt760_421.Scaricata_IRAPColumn), dt760_421.Scaricata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.Scaricata_IRAPColumn), Value, dt760_421.Scaricata_IRAPColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Inviata]() As String
            Get
                Return GetFieldString(Me(dt760_421.InviataColumn), dt760_421.InviataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.InviataColumn), Value, dt760_421.InviataColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Inviata_IRAP]() As String
            Get
                Return GetFieldString(Me(dt760_421.Inviata_IRAPColumn), dt760_421.Inviata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.Inviata_IRAPColumn), Value, dt760_421.Inviata_IRAPColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Accolta]() As String
            Get
                Return GetFieldString(Me(dt760_421.AccoltaColumn), dt760_421.AccoltaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.AccoltaColumn), Value, dt760_421.AccoltaColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Accolta_IRAP]() As String
            Get
                Return GetFieldString(Me(dt760_421.Accolta_IRAPColumn), dt760_421.Accolta_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.Accolta_IRAPColumn), Value, dt760_421.Accolta_IRAPColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Scartata]() As String
            Get
                Return GetFieldString(Me(dt760_421.ScartataColumn), dt760_421.ScartataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.ScartataColumn), Value, dt760_421.ScartataColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Scartata_IRAP]() As String
            Get
                Return GetFieldString(Me(dt760_421.Scartata_IRAPColumn), dt760_421.Scartata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.Scartata_IRAPColumn), Value, dt760_421.Scartata_IRAPColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [TipoDich]() As Short
            Get
                Return GetFieldShort(Me(dt760_421.TipoDichColumn), dt760_421.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_421.TipoDichColumn), Value, dt760_421.TipoDichColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [TipoDich_IRAP]() As Short
            Get
                Return GetFieldShort(Me(dt760_421.TipoDich_IRAPColumn), dt760_421.TipoDich_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_421.TipoDich_IRAPColumn), Value, dt760_421.TipoDich_IRAPColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Controllata]() As String
            Get
                Return GetFieldString(Me(dt760_421.ControllataColumn), dt760_421.ControllataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.ControllataColumn), Value, dt760_421.ControllataColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Controllata_IRAP]() As String
            Get
                Return GetFieldString(Me(dt760_421.Controllata_IRAPColumn), dt760_421.Controllata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.Controllata_IRAPColumn), Value, dt760_421.Controllata_IRAPColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Archiviata]() As String
            Get
                Return GetFieldString(Me(dt760_421.ArchiviataColumn), dt760_421.ArchiviataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.ArchiviataColumn), Value, dt760_421.ArchiviataColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Archiviata_IRAP]() As String
            Get
                Return GetFieldString(Me(dt760_421.Archiviata_IRAPColumn), dt760_421.Archiviata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.Archiviata_IRAPColumn), Value, dt760_421.Archiviata_IRAPColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [SocEnte]() As Short
            Get
                Return GetFieldShort(Me(dt760_421.SocEnteColumn), dt760_421.SocEnteColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_421.SocEnteColumn), Value, dt760_421.SocEnteColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [StatoMessaggiRedd]() As Short
            Get
                Return GetFieldShort(Me(dt760_421.StatoMessaggiReddColumn), dt760_421.StatoMessaggiReddColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_421.StatoMessaggiReddColumn), Value, dt760_421.StatoMessaggiReddColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [StatoMessaggiIrap]() As Short
            Get
                Return GetFieldShort(Me(dt760_421.StatoMessaggiIrapColumn), dt760_421.StatoMessaggiIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_421.StatoMessaggiIrapColumn), Value, dt760_421.StatoMessaggiIrapColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Simulazione]() As String
            Get
                Return GetFieldString(Me(dt760_421.SimulazioneColumn), dt760_421.SimulazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_421.SimulazioneColumn), Value, dt760_421.SimulazioneColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [StatoTelDich]() As Short
            Get
                Return GetFieldShort(Me(dt760_421.StatoTelDichColumn), dt760_421.StatoTelDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_421.StatoTelDichColumn), Value, dt760_421.StatoTelDichColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [StatoTelDichIrap]() As Short
            Get
                Return GetFieldShort(Me(dt760_421.StatoTelDichIrapColumn), dt760_421.StatoTelDichIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_421.StatoTelDichIrapColumn), Value, dt760_421.StatoTelDichIrapColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Sys_Identity]() As Integer
            Get
                Return GetFieldInt(Me(dt760_421.Sys_IdentityColumn), dt760_421.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_421.Sys_IdentityColumn), Value, dt760_421.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Sys_ProcessId]() As Integer
            Get
                Return GetFieldInt(Me(dt760_421.Sys_ProcessIdColumn), dt760_421.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_421.Sys_ProcessIdColumn), Value, dt760_421.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        ' ---------------------------------------------------------
        Public Property [Sys_UserNumber]() As Integer
            Get
                Return GetFieldInt(Me(dt760_421.Sys_UserNumberColumn), dt760_421.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_421.Sys_UserNumberColumn), Value, dt760_421.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class
#End Region

End Class
