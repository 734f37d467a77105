Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_373
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Private dt760_373 As _760_373DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    '''<summary>
    '''Initializes a new instance of the <see cref="ds760_373"/> class with the given <see cref="System.Data.DataSet"/> properties.
    '''</summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        
        ' Read XmlSchema (table defs) from string
        Dim strSchema As String
        strSchema = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet
            ds = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            
            If (Not (ds.Tables("760_373")) Is Nothing) Then
                Me.Tables.Add(New _760_373DataTable(ds.Tables("760_373")))
            End If
        
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt760_373 = CType(Me.Tables("760_373"), _760_373DataTable)
        
        If Not (Me.dt760_373 Is Nothing) Then
            Me.dt760_373.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        
        Me.DataSetName = "ds760_373"
        Me.EnforceConstraints = true
        
        Me.dt760_373 = New _760_373DataTable
        Me.Tables.Add(Me.dt760_373)
    
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Global.System.Type) As Framework.Base.Serv_DefBase.DataTableBase
        Dim objTable As Global.System.data.DataTable
        For Each objTable In Me.Tables
            If objTable.GetType Is objtype Then
                Return objTable
            End If
        Next

        Return Nothing
    End Function

    
    Public ReadOnly Property _760_373() As _760_373DataTable
        Get
            Return Me.dt760_373
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds760_373 = CType(MyBase.Clone, ds760_373)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_373DataTable
        Inherits Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcChiavePadre As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcChiaveMov As Global.System.Data.DataColumn
        
        Private dcParIva1 As Global.System.Data.DataColumn
        
        Private dcParIva2 As Global.System.Data.DataColumn
        
        Private dcParIva3 As Global.System.Data.DataColumn
        
        Private dcParIva4 As Global.System.Data.DataColumn
        
        Private dcParIva5 As Global.System.Data.DataColumn
        
        Private dcParIva6 As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_ProcessId As Global.System.Data.DataColumn
        
        Private dcSys_UserNumber As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("760_373")
            Me.InitClass
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento =  0
            ProgramNs = "lannodor"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento =  0
            ProgramNs = "lannodor"
        End Sub
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcParIva1 = MyBase.Columns("ParIva1")
            Me.dcParIva2 = MyBase.Columns("ParIva2")
            Me.dcParIva3 = MyBase.Columns("ParIva3")
            Me.dcParIva4 = MyBase.Columns("ParIva4")
            Me.dcParIva5 = MyBase.Columns("ParIva5")
            Me.dcParIva6 = MyBase.Columns("ParIva6")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            
            Me.dcChiavePadre = New Global.System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadre)
            
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            
            Me.dcChiaveMov = New Global.System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveMov)
            
            Me.dcParIva1 = New Global.System.Data.DataColumn("ParIva1", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcParIva1.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva1)
            
            Me.dcParIva2 = New Global.System.Data.DataColumn("ParIva2", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcParIva2.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva2)
            
            Me.dcParIva3 = New Global.System.Data.DataColumn("ParIva3", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcParIva3.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva3)
            
            Me.dcParIva4 = New Global.System.Data.DataColumn("ParIva4", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcParIva4.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva4)
            
            Me.dcParIva5 = New Global.System.Data.DataColumn("ParIva5", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcParIva5.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva5)
            
            Me.dcParIva6 = New Global.System.Data.DataColumn("ParIva6", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcParIva6.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva6)
            
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            
            Me.dcSys_ProcessId = New Global.System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            
            Me.dcSys_UserNumber = New Global.System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc760_373", New Global.System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, true))
            
        End Sub
        
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveMovColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        
        Public ReadOnly Property ParIva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParIva1
            End Get
        End Property
        
        Public ReadOnly Property ParIva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParIva2
            End Get
        End Property
        
        Public ReadOnly Property ParIva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParIva3
            End Get
        End Property
        
        Public ReadOnly Property ParIva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParIva4
            End Get
        End Property
        
        Public ReadOnly Property ParIva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParIva5
            End Get
        End Property
        
        Public ReadOnly Property ParIva6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcParIva6
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_ProcessIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
        
        Public ReadOnly Property Sys_UserNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_373Row
            Get
                Return CType(MyBase.Rows(index), _760_373Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _760_373DataTable = CType(MyBase.Clone, _760_373DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_373Row() As _760_373Row
            Return CType(Me.NewRow, _760_373Row)
        End Function
        
        Public Sub Remove_760_373Row(ByVal row As _760_373Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_373Row(ByVal row As _760_373Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _760_373Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_760_373Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_373Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_373Row)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_373Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_373 As _760_373DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_373 = CType(Me.Table, _760_373DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_373.FLAGColumn), Me.dt760_373.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_373.FLAGColumn), value, Me.dt760_373.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_373.ChiavePadreColumn), Me.dt760_373.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_373.ChiavePadreColumn), value, Me.dt760_373.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_373.ChiaveCustomColumn), Me.dt760_373.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_373.ChiaveCustomColumn), value, Me.dt760_373.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_373.ChiaveMovColumn), Me.dt760_373.ChiaveMovColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_373.ChiaveMovColumn), value, Me.dt760_373.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        Public Property ParIva1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_373.ParIva1Column), Me.dt760_373.ParIva1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_373.ParIva1Column), value, Me.dt760_373.ParIva1Column.ColumnName)
            End Set
        End Property
        
        Public Property ParIva2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_373.ParIva2Column), Me.dt760_373.ParIva2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_373.ParIva2Column), value, Me.dt760_373.ParIva2Column.ColumnName)
            End Set
        End Property
        
        Public Property ParIva3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_373.ParIva3Column), Me.dt760_373.ParIva3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_373.ParIva3Column), value, Me.dt760_373.ParIva3Column.ColumnName)
            End Set
        End Property
        
        Public Property ParIva4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_373.ParIva4Column), Me.dt760_373.ParIva4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_373.ParIva4Column), value, Me.dt760_373.ParIva4Column.ColumnName)
            End Set
        End Property
        
        Public Property ParIva5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_373.ParIva5Column), Me.dt760_373.ParIva5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_373.ParIva5Column), value, Me.dt760_373.ParIva5Column.ColumnName)
            End Set
        End Property
        
        Public Property ParIva6() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_373.ParIva6Column), Me.dt760_373.ParIva6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_373.ParIva6Column), value, Me.dt760_373.ParIva6Column.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_373.Sys_IdentityColumn), Me.dt760_373.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_373.Sys_IdentityColumn), value, Me.dt760_373.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_ProcessId() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_373.Sys_ProcessIdColumn), Me.dt760_373.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_373.Sys_ProcessIdColumn), value, Me.dt760_373.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_UserNumber() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_373.Sys_UserNumberColumn), Me.dt760_373.Sys_UserNumberColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_373.Sys_UserNumberColumn), value, Me.dt760_373.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
