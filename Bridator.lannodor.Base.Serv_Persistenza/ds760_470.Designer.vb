Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

<Serializable()>
<DebuggerStepThrough()>
Public Class ds760_470
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt760_470 As _760_470DataTable

#Region "Costruttori"
    '''<summary>
    '''costruttore standard del DataSet
    '''</summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    '''<summary>
    '''Cotruttore utilizzato durante la deserializzazione
    '''</summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))

        If (strSchema Is Nothing = False) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (ds.Tables("760_470") Is Nothing = False) Then
                Me.Tables.Add(New _760_470DataTable(ds.Tables("760_470")))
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
#End Region

#Region "Metodi privati chiamati dai costruttori per creare -(poole dai metadati)- le DataTable "
    '''<summary>
    '''inizializza le variabili a livello di DataSet
    '''</summary>
    Friend Sub InitVars()
        dt760_470 = CType(Me.Tables("760_470"), _760_470DataTable)

        If (dt760_470 Is Nothing = False) Then
            dt760_470.InitVars()
        End If
    End Sub

    '''<summary>
    '''crea le tabelle  facenti parte del DataSet (poole dai metadati)
    '''</summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_470"
        Me.EnforceConstraints = True

        dt760_470 = New _760_470DataTable()
        Me.Tables.Add(dt760_470)
    End Sub

#End Region 'Metodi privati chiamati dai costruttori per creare -(poole dai metadati)- le DataTable

#Region "Schema"
#Region "Metodi ereditati da System.Data.DataSet da sovrascrivere per personalizzare l'output xml sullo schema e i dati output"

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    '''<summary>
    ''' Restituisce la tabella del DataSet del tipo indicato
    '''</summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
        For Each TabellaDelDs As DataTable In Me.Tables
            If Object.Equals(TabellaDelDs.GetType, objtype) Then
                Return TabellaDelDs
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_470() As _760_470DataTable
        Get
            Return dt760_470
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim ds As ds760_470 = CType(MyBase.Clone, ds760_470)
        ds.InitVars()
        Return ds
    End Function
#End Region 'Metodi ereditati da System.Data.DataSet da sovrascrivere per personalizzare l'output xml sullo schema e i dati output

    <DebuggerStepThrough()>
    Public Class _760_470DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

#Region "Attributi (contengono i riferimenti alle colonne della tabella)"
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcS74CodEst1 As DataColumn
        Private dcS74CodEst2 As DataColumn
        Private dcS74CodEst3 As DataColumn
        Private dcS74CodEst4 As DataColumn
        Private dcProvenienza As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region 'Attributi (contengono i riferimenti alle colonne della tabella)

#Region "Proprietà"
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

        Public ReadOnly Property S74CodEst1Column() As DataColumn
            Get
                Return dcS74CodEst1
            End Get
        End Property

        Public ReadOnly Property S74CodEst2Column() As DataColumn
            Get
                Return dcS74CodEst2
            End Get
        End Property

        Public ReadOnly Property S74CodEst3Column() As DataColumn
            Get
                Return dcS74CodEst3
            End Get
        End Property

        Public ReadOnly Property S74CodEst4Column() As DataColumn
            Get
                Return dcS74CodEst4
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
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
                Return MyBase.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_470Row
            Get
                Return CType(MyBase.Rows(index), _760_470Row)
            End Get
        End Property
#End Region 'Proprietà

#Region "Costruttori"
        Friend Sub New()
            MyBase.New("760_470")
            Me.InitClass()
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
#End Region 'Costruttori

#Region "Metodi privati chiamati dai costruttori per creare (poole dai metadati) -le DataTableColumn e eventuali constraints- tei metadati delle DataTables"

        '''<summary>
        '''inizializza le variabili relative alle colonne della DataTable
        '''</summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcS74CodEst1 = MyBase.Columns("S74CodEst1")
            dcS74CodEst2 = MyBase.Columns("S74CodEst2")
            dcS74CodEst3 = MyBase.Columns("S74CodEst3")
            dcS74CodEst4 = MyBase.Columns("S74CodEst4")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        '''<summary>
        '''crea e configura le DataColumns e i constraints sulla tabella (poole dai metadati)
        '''</summary>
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

            dcS74CodEst1 = New DataColumn("S74CodEst1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS74CodEst1.MaxLength = 3
            MyBase.Columns.Add(dcS74CodEst1)

            dcS74CodEst2 = New DataColumn("S74CodEst2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS74CodEst2.MaxLength = 3
            MyBase.Columns.Add(dcS74CodEst2)

            dcS74CodEst3 = New DataColumn("S74CodEst3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS74CodEst3.MaxLength = 3
            MyBase.Columns.Add(dcS74CodEst3)

            dcS74CodEst4 = New DataColumn("S74CodEst4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS74CodEst4.MaxLength = 3
            MyBase.Columns.Add(dcS74CodEst4)

            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)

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

            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_470", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub

#End Region 'Metodi privati chiamati dai costruttori per creare (poole dai metadati) -le DataTableColumn e eventuali constraints- tei metadati delle DataTables

#Region "Metodi ereditati da System.Data.DataTable da sovrascrivere per personalizzare l'output xml sullo schema e i dati output"
        Public Overrides Function Clone() As DataTable
            Dim dt As _760_470DataTable = CType(MyBase.Clone, _760_470DataTable)
            dt.InitVars()
            Return dt
        End Function
#End Region 'Metodi ereditati da System.Data.DataTable da sovrascrivere per personalizzare l'output xml sullo schema e i dati output

#Region "Metodi di inserimento e cancellazione delle righe della tabella (fortemente tipizzati)"
        Public Function New_760_470Row() As [_760_470Row]
            Return CType(MyBase.NewRow, _760_470Row)
        End Function

        Public Sub Remove_760_470Row(ByVal row As _760_470Row)
            MyBase.Rows.Remove(row)
        End Sub
        Public Sub Add_760_470Row(ByVal row As _760_470Row)
            MyBase.Rows.Add(row)
        End Sub

#End Region 'Metodi di inserimento e cancellazione delle righe della tabella (fortemente tipizzati)

#Region "Metodi di ricerca di righe della tabella (fortemente tipizzati)"
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

#End Region 'Metodi di ricerca di righe della tabella (fortemente tipizzati)

#Region "Metodi chiamati dal DataAdapter per propagare gli eventi sulla DataTable"

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_470Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_470Row)
        End Function

#End Region 'Metodi chiamati dal DataAdapter per propagare gli eventi sulla DataTable

#Region "Metodi di ricerca delle righe della tabella per Chiave (viene generato un metodo di ricerca per ogni chiave tipizzato)"
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_470Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_470Row)
        End Function
#End Region 'Metodi di ricerca delle righe della tabella per Chiave (viene generato un metodo di ricerca per ogni chiave tipizzato)

    End Class

    <DebuggerStepThrough()>
    Public Class _760_470Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '''<summary>
        '''riferimento alla DataTable  contenitrice 
        '''</summary>
        Private dt760_470 As _760_470DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' inizializza il riferimento alla DataTable  in fase di creazione della DataRow
            dt760_470 = CType(Me.Table, _760_470DataTable)
        End Sub

#Region "Proprietà contenenti valori della DataTable"
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_470.FLAGColumn), dt760_470.FLAGColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_470.FLAGColumn), value, dt760_470.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_470.DatVarColumn), dt760_470.DatVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_470.DatVarColumn), value, dt760_470.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_470.OraVarColumn), dt760_470.OraVarColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_470.OraVarColumn), value, dt760_470.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_470.FlagEditColumn), dt760_470.FlagEditColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_470.FlagEditColumn), value, dt760_470.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_470.ChiavePadreDicColumn), dt760_470.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_470.ChiavePadreDicColumn), value, dt760_470.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_470.ChiavePadreCustomColumn), dt760_470.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_470.ChiavePadreCustomColumn), value, dt760_470.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_470.ChiaveCustomColumn), dt760_470.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_470.ChiaveCustomColumn), value, dt760_470.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property S74CodEst1() As String
            Get
                Return GetFieldString(Me(dt760_470.S74CodEst1Column), dt760_470.S74CodEst1Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_470.S74CodEst1Column), value, dt760_470.S74CodEst1Column.ColumnName)
            End Set
        End Property

        Public Property S74CodEst2() As String
            Get
                Return GetFieldString(Me(dt760_470.S74CodEst2Column), dt760_470.S74CodEst2Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_470.S74CodEst2Column), value, dt760_470.S74CodEst2Column.ColumnName)
            End Set
        End Property

        Public Property S74CodEst3() As String
            Get
                Return GetFieldString(Me(dt760_470.S74CodEst3Column), dt760_470.S74CodEst3Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_470.S74CodEst3Column), value, dt760_470.S74CodEst3Column.ColumnName)
            End Set
        End Property

        Public Property S74CodEst4() As String
            Get
                Return GetFieldString(Me(dt760_470.S74CodEst4Column), dt760_470.S74CodEst4Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_470.S74CodEst4Column), value, dt760_470.S74CodEst4Column.ColumnName)
            End Set
        End Property

        Public Property Provenienza() As Short
            Get
                Return GetFieldShort(Me(dt760_470.ProvenienzaColumn), dt760_470.ProvenienzaColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_470.ProvenienzaColumn), value, dt760_470.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_470.Sys_NumArcColumn), dt760_470.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_470.Sys_NumArcColumn), value, dt760_470.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_470.Sys_IdentityColumn), dt760_470.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_470.Sys_IdentityColumn), value, dt760_470.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_470.Sys_NumDicColumn), dt760_470.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_470.Sys_NumDicColumn), value, dt760_470.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region 'Proprietà contenenti valori della DataTable

    End Class
#End Region 'Schema

End Class
