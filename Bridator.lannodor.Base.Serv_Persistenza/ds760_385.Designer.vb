Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable()>  _
<System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_385
    Inherits DataSetBase
    
    Private dt760_385 As _760_385DataTable
    
    Public Sub New()
        MyBase.New
        InitClass
    End Sub
    
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(new System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_385")) Is Nothing) Then
                Me.Tables.Add(New _760_385DataTable(ds.Tables("760_385")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info,context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt760_385 = CType(Me.Tables("760_385"),_760_385DataTable)
        If (Not (Me.dt760_385)Is Nothing) Then
            Me.dt760_385.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds760_385"
        Me.EnforceConstraints = true
        Me.dt760_385 = New _760_385DataTable
        Me.Tables.Add(Me.dt760_385)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each table As DataTable In Tables
            If Equals(table.GetType(), objtype) Then
                Return CType(table, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _760_385() As _760_385DataTable
        Get
            Return Me.dt760_385
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_385 = CType(MyBase.Clone,ds760_385)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_385DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcKeyPrg As DataColumn
        
        Private dcDescrizione As DataColumn
        
        Private dcCodRegione As DataColumn
        
        Private dcCodifica As DataColumn
        
        Private dcImpCon As DataColumn
        
        Private dcRegime As DataColumn
        
        Private dcAliquota As DataColumn
        
        Private dcManuale As DataColumn
        
        Private dcDataVar As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_ProcessId As DataColumn
        
        Private dcSys_UserNumber As DataColumn
        
        Friend Sub New()
            MyBase.New("760_385")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcKeyPrg = MyBase.Columns("KeyPrg")
            Me.dcDescrizione = MyBase.Columns("Descrizione")
            Me.dcCodRegione = MyBase.Columns("CodRegione")
            Me.dcCodifica = MyBase.Columns("Codifica")
            Me.dcImpCon = MyBase.Columns("ImpCon")
            Me.dcRegime = MyBase.Columns("Regime")
            Me.dcAliquota = MyBase.Columns("Aliquota")
            Me.dcManuale = MyBase.Columns("Manuale")
            Me.dcDataVar = MyBase.Columns("DataVar")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcKeyPrg = New DataColumn("KeyPrg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyPrg.MaxLength = 3
            MyBase.Columns.Add(Me.dcKeyPrg)
            Me.dcDescrizione = New DataColumn("Descrizione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescrizione.MaxLength = 40
            MyBase.Columns.Add(Me.dcDescrizione)
            Me.dcCodRegione = New DataColumn("CodRegione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodRegione.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodRegione)
            Me.dcCodifica = New DataColumn("Codifica", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodifica.MaxLength = 6
            Me.dcCodifica.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcCodifica)
            Me.dcImpCon = New DataColumn("ImpCon", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcImpCon.MaxLength = 1
            MyBase.Columns.Add(Me.dcImpCon)
            Me.dcRegime = New DataColumn("Regime", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRegime.MaxLength = 40
            MyBase.Columns.Add(Me.dcRegime)
            Me.dcAliquota = New DataColumn("Aliquota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAliquota)
            Me.dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcManuale.MaxLength = 1
            MyBase.Columns.Add(Me.dcManuale)
            Me.dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataVar.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataVar)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_385", New DataColumn() {Me.dcCodifica, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, true))
        End Sub
        
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property KeyPrgColumn() As DataColumn
            Get
                Return Me.dcKeyPrg
            End Get
        End Property
        
        Public ReadOnly Property DescrizioneColumn() As DataColumn
            Get
                Return Me.dcDescrizione
            End Get
        End Property
        
        Public ReadOnly Property CodRegioneColumn() As DataColumn
            Get
                Return Me.dcCodRegione
            End Get
        End Property
        
        Public ReadOnly Property CodificaColumn() As DataColumn
            Get
                Return Me.dcCodifica
            End Get
        End Property
        
        Public ReadOnly Property ImpConColumn() As DataColumn
            Get
                Return Me.dcImpCon
            End Get
        End Property
        
        Public ReadOnly Property RegimeColumn() As DataColumn
            Get
                Return Me.dcRegime
            End Get
        End Property
        
        Public ReadOnly Property AliquotaColumn() As DataColumn
            Get
                Return Me.dcAliquota
            End Get
        End Property
        
        Public ReadOnly Property ManualeColumn() As DataColumn
            Get
                Return Me.dcManuale
            End Get
        End Property
        
        Public ReadOnly Property DataVarColumn() As DataColumn
            Get
                Return Me.dcDataVar
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
        
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_385Row
            Get
                Return CType(Me.Rows(index),_760_385Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_385DataTable = CType(MyBase.Clone,_760_385DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_385Row() As _760_385Row
            Return CType(Me.NewRow,_760_385Row)
        End Function
        
        Public Sub Remove_760_385Row(ByVal row As _760_385Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_385Row(ByVal row As _760_385Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_385Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_385Row)
        End Function
        
        Public Function FindByKey(ByVal Codifica As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_385Row
            Return CType(Me.Rows.Find(New Object() {Codifica, Sys_ProcessId, Sys_UserNumber}),_760_385Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_385Row
        Inherits DataRowBase
        
        Private dt760_385 As _760_385DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_385 = CType(Me.Table,_760_385DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_385.FLAGColumn), Me.dt760_385.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_385.FLAGColumn), value, Me.dt760_385.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_385.DatVarColumn), Me.dt760_385.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_385.DatVarColumn), value, Me.dt760_385.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_385.OraVarColumn), Me.dt760_385.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_385.OraVarColumn), value, Me.dt760_385.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property KeyPrg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_385.KeyPrgColumn), Me.dt760_385.KeyPrgColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_385.KeyPrgColumn), value, Me.dt760_385.KeyPrgColumn.ColumnName)
            End Set
        End Property
        
        Public Property Descrizione() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_385.DescrizioneColumn), Me.dt760_385.DescrizioneColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_385.DescrizioneColumn), value, Me.dt760_385.DescrizioneColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodRegione() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_385.CodRegioneColumn), Me.dt760_385.CodRegioneColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_385.CodRegioneColumn), value, Me.dt760_385.CodRegioneColumn.ColumnName)
            End Set
        End Property
        
        Public Property Codifica() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_385.CodificaColumn), Me.dt760_385.CodificaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_385.CodificaColumn), value, Me.dt760_385.CodificaColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImpCon() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_385.ImpConColumn), Me.dt760_385.ImpConColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_385.ImpConColumn), value, Me.dt760_385.ImpConColumn.ColumnName)
            End Set
        End Property
        
        Public Property Regime() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_385.RegimeColumn), Me.dt760_385.RegimeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_385.RegimeColumn), value, Me.dt760_385.RegimeColumn.ColumnName)
            End Set
        End Property
        
        Public Property Aliquota() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_385.AliquotaColumn), Me.dt760_385.AliquotaColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_385.AliquotaColumn), value, Me.dt760_385.AliquotaColumn.ColumnName)
            End Set
        End Property
        
        <System.Runtime.CompilerServices.IndexerName("Aliquota")>  _
        Public ReadOnly Property Aliquota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_385.AliquotaColumn), Me.dt760_385.AliquotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Manuale() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_385.ManualeColumn), Me.dt760_385.ManualeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_385.ManualeColumn), value, Me.dt760_385.ManualeColumn.ColumnName)
            End Set
        End Property
        
        Public Property DataVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_385.DataVarColumn), Me.dt760_385.DataVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_385.DataVarColumn), value, Me.dt760_385.DataVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_385.Sys_IdentityColumn), Me.dt760_385.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_385.Sys_IdentityColumn), value, Me.dt760_385.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_ProcessId() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_385.Sys_ProcessIdColumn), Me.dt760_385.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_385.Sys_ProcessIdColumn), value, Me.dt760_385.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_UserNumber() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_385.Sys_UserNumberColumn), Me.dt760_385.Sys_UserNumberColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_385.Sys_UserNumberColumn), value, Me.dt760_385.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
