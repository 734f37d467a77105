Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data
Imports System.Xml
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Collections
Imports System.ComponentModel

<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough()> Public Class ds760_133
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Variabili di classe"
    Private dt760_133 As _760_133DataTable
#End Region

#Region "Costruttori"
    ''' <summary>
    ''' Costruttore della classe
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Crea un dataset nuovo che eredita dal DataSet passato come parametro
    ''' </summary>
    ''' <param name="info">Informazioni di serializzazione</param>
    ''' <param name="context">Contesto di ereditarietà della classe</param>
    ''' <remarks></remarks>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If (Not (ds.Tables("760_133")) Is Nothing) Then
                Tables.Add(New _760_133DataTable(ds.Tables("760_133")))
            End If
            ' valorizzazione delle proprietà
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

#Region "Init Variables"
    ''' <summary>
    ''' Inizializzazione delle variabili per rendere navigabile il dataset
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub InitVars()
        dt760_133 = CType(Tables("760_133"), _760_133DataTable)
        If (Not dt760_133 Is Nothing) Then
            dt760_133.InitVars()
        End If
    End Sub
#End Region

#Region "Init Class"
    ''' <summary>
    ''' Crea un'istanza del DataSet, creando solo lo scheletro delle tabelle (senza proprietà e collezioni)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitClass()
        Me.DataSetName = "ds760_133"
        Me.EnforceConstraints = True

        dt760_133 = New _760_133DataTable()
        Tables.Add(dt760_133)
    End Sub
#End Region

#Region "Shadows (Serializzazione)"
    ''' <summary>
    ''' Mantenimento del formato XML per le tabelle
    ''' </summary>
    ''' <returns>Status booleano per la serializzazione delle tabelle</returns>
    ''' <remarks></remarks>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Mantenimento del formato XML per le relazioni
    ''' </summary>
    ''' <returns>Status booleano per la serializzazione delle relazioni</returns>
    ''' <remarks></remarks>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

#Region "Generazione delle interfacce"
    ''' <summary>
    ''' Restituisce un oggetto fortemente tipizzato in base all'informazione del suo tipo
    ''' </summary>
    ''' <param name="objtype">Tipo specifico da cercare</param>
    ''' <returns>Oggetto fortemente tipizzato</returns>
    ''' <remarks></remarks>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tmpTable As DataTable

        For Each tmpTable In Me.Tables
            If (Object.Equals(tmpTable.GetType, objtype)) Then
                Return tmpTable
            End If
        Next

        Return Nothing
    End Function
#End Region

#Region "Proprietà"
    Public ReadOnly Property _760_133() As _760_133DataTable
        Get
            Return Me.dt760_133
        End Get
    End Property
#End Region

#Region "Clone"
    ''' <summary>
    ''' Generazione di un dataset clonato
    ''' </summary>
    ''' <returns>DataSet clonato</returns>
    ''' <remarks></remarks>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_133 = CType(MyBase.Clone, ds760_133)
        cln.InitVars()
        Return cln
    End Function
#End Region

#Region "760_133DataTable"
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_133DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

#Region "Variabili di classe"
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFisInv As DataColumn
        Private dcCodFisStartup As DataColumn
        Private dcImporto As DataColumn
        Private dcImportoProgr As DataColumn
        Private dcCodFisIntermed As DataColumn
        Private dcDataCert As DataColumn
        Private dcImportoDetr As DataColumn
        Private dcIniPer As DataColumn
        Private dcFinPer As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region "Costruttori (privati)"
        Friend Sub New()
            MyBase.New("760_133")
            InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
#End Region

#Region "Init Variables"
        ''' <summary>
        ''' Inizializzazione delle variabili per rendere navigabile il DataTable
        ''' </summary>
        ''' <remarks></remarks>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCodFisInv = MyBase.Columns("CodFisInv")
            dcCodFisStartup = MyBase.Columns("CodFisStartup")
            dcImporto = MyBase.Columns("Importo")
            dcImportoProgr = MyBase.Columns("ImportoProgr")
            dcCodFisIntermed = MyBase.Columns("CodFisIntermed")
            dcDataCert = MyBase.Columns("DataCert")
            dcImportoDetr = MyBase.Columns("ImportoDetr")
            dcIniPer = MyBase.Columns("IniPer")
            dcFinPer = MyBase.Columns("FinPer")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
#End Region

#Region "Init Class"
        ''' <summary>
        ''' Inizializza lo schema della tabella
        ''' </summary>
        ''' <remarks></remarks>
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

            dcCodFisInv = New DataColumn("CodFisInv", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFisInv.MaxLength = 16
            MyBase.Columns.Add(dcCodFisInv)

            dcCodFisStartup = New DataColumn("CodFisStartup", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFisStartup.MaxLength = 16
            MyBase.Columns.Add(dcCodFisStartup)

            dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImporto)

            dcImportoProgr = New DataColumn("ImportoProgr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImportoProgr)

            dcCodFisIntermed = New DataColumn("CodFisIntermed", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFisIntermed.MaxLength = 16
            MyBase.Columns.Add(dcCodFisIntermed)

            dcDataCert = New DataColumn("DataCert", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataCert.MaxLength = 8
            MyBase.Columns.Add(dcDataCert)

            dcImportoDetr = New DataColumn("ImportoDetr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImportoDetr)

            dcIniPer = New DataColumn("IniPer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIniPer.MaxLength = 8
            MyBase.Columns.Add(dcIniPer)

            dcFinPer = New DataColumn("FinPer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFinPer.MaxLength = 8
            MyBase.Columns.Add(dcFinPer)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = CType(1, Long)
            dcSys_Identity.AutoIncrementStep = CType(1, Long)
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            Me.Constraints.Add(New UniqueConstraint("Uqc760_133", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub
#End Region

#Region "Accesso agli oggetti (colonne)"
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

        Public ReadOnly Property CodFisInvColumn() As DataColumn
            Get
                Return dcCodFisInv
            End Get
        End Property

        Public ReadOnly Property CodFisStartupColumn() As DataColumn
            Get
                Return dcCodFisStartup
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
            End Get
        End Property

        Public ReadOnly Property ImportoProgrColumn() As DataColumn
            Get
                Return dcImportoProgr
            End Get
        End Property

        Public ReadOnly Property CodFisIntermedColumn() As DataColumn
            Get
                Return dcCodFisIntermed
            End Get
        End Property

        Public ReadOnly Property DataCertColumn() As DataColumn
            Get
                Return dcDataCert
            End Get
        End Property

        Public ReadOnly Property ImportoDetrColumn() As DataColumn
            Get
                Return dcImportoDetr
            End Get
        End Property

        Public ReadOnly Property IniPerColumn() As DataColumn
            Get
                Return dcIniPer
            End Get
        End Property

        Public ReadOnly Property FinPerColumn() As DataColumn
            Get
                Return dcFinPer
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
#End Region

#Region "Metodi sulla tabella (proprietà)"
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_133Row
            Get
                Return CType(Me.Rows(index), _760_133Row)
            End Get
        End Property
#End Region

#Region "Clone"
        ''' <summary>
        ''' Clona la tabella corrente in un'altra tabella, inizializzando le variabili
        ''' </summary>
        ''' <returns>Tabella clonata</returns>
        ''' <remarks></remarks>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_133DataTable = CType(MyBase.Clone, _760_133DataTable)
            cln.InitVars()
            Return cln
        End Function
#End Region

#Region "Creazione e gestione degli elementi (righe)"
        Public Function New_760_133Row() As _760_133Row
            Return CType(Me.NewRow, _760_133Row)
        End Function

        Public Sub Remove_760_133Row(ByVal row As _760_133Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_133Row(ByVal row As _760_133Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return (New _760_133Row(builder))
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_133Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_133Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_133Row)
        End Function
#End Region

    End Class
#End Region

#Region "Accesso alle righe"
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_133Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_133 As _760_133DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_133 = CType(Me.Table, _760_133DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_133.FLAGColumn), dt760_133.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_133.FLAGColumn), Value, dt760_133.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_133.DatVarColumn), dt760_133.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_133.DatVarColumn), Value, dt760_133.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_133.OraVarColumn), dt760_133.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_133.OraVarColumn), Value, dt760_133.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_133.FlagEditColumn), dt760_133.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_133.FlagEditColumn), Value, dt760_133.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_133.ChiavePadreDicColumn), dt760_133.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_133.ChiavePadreDicColumn), Value, dt760_133.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_133.ChiavePadreCustomColumn), dt760_133.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_133.ChiavePadreCustomColumn), Value, dt760_133.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_133.ChiaveCustomColumn), dt760_133.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_133.ChiaveCustomColumn), Value, dt760_133.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisInv() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_133.CodFisInvColumn), dt760_133.CodFisInvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_133.CodFisInvColumn), Value, dt760_133.CodFisInvColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisStartup() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_133.CodFisStartupColumn), dt760_133.CodFisStartupColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_133.CodFisStartupColumn), Value, dt760_133.CodFisStartupColumn.ColumnName)
            End Set
        End Property

        Public Property Importo() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_133.ImportoColumn), dt760_133.ImportoColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_133.ImportoColumn), Value, dt760_133.ImportoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_133.ImportoColumn), dt760_133.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImportoProgr() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_133.ImportoProgrColumn), dt760_133.ImportoProgrColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_133.ImportoProgrColumn), Value, dt760_133.ImportoProgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImportoProgr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_133.ImportoProgrColumn), dt760_133.ImportoProgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodFisIntermed() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_133.CodFisIntermedColumn), dt760_133.CodFisIntermedColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_133.CodFisIntermedColumn), Value, dt760_133.CodFisIntermedColumn.ColumnName)
            End Set
        End Property

        Public Property DataCert() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_133.DataCertColumn), dt760_133.DataCertColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_133.DataCertColumn), Value, dt760_133.DataCertColumn.ColumnName)
            End Set
        End Property

        Public Property ImportoDetr() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_133.ImportoDetrColumn), dt760_133.ImportoDetrColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_133.ImportoDetrColumn), Value, dt760_133.ImportoDetrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImportoDetr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_133.ImportoDetrColumn), dt760_133.ImportoDetrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IniPer() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_133.IniPerColumn), dt760_133.IniPerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_133.IniPerColumn), Value, dt760_133.IniPerColumn.ColumnName)
            End Set
        End Property

        Public Property FinPer() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_133.FinPerColumn), dt760_133.FinPerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_133.FinPerColumn), Value, dt760_133.FinPerColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_133.Sys_NumArcColumn), dt760_133.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_133.Sys_NumArcColumn), Value, dt760_133.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt760_133.Sys_IdentityColumn), dt760_133.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt760_133.Sys_IdentityColumn), Value, dt760_133.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dt760_133.Sys_NumDicColumn), dt760_133.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dt760_133.Sys_NumDicColumn), Value, dt760_133.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
#End Region

End Class
