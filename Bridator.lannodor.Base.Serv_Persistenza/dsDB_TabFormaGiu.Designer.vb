Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.Xml

<Serializable(),System.Diagnostics.DebuggerStepThrough()>  _
Public Class dsDB_TabFormaGiu
    Inherits DataSetBase
    
    Private dtDB_TabFormaGiu As _DB_TabFormaGiuDataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("DB_TabFormaGiu")) Is Nothing) Then
                Me.Tables.Add(New _DB_TabFormaGiuDataTable(ds.Tables("DB_TabFormaGiu")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dtDB_TabFormaGiu = CType(Me.Tables("DB_TabFormaGiu"),_DB_TabFormaGiuDataTable)
        If (Not (Me.dtDB_TabFormaGiu) Is Nothing) Then
            Me.dtDB_TabFormaGiu.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "dsDB_TabFormaGiu"
        Me.EnforceConstraints = true
        Me.dtDB_TabFormaGiu = New _DB_TabFormaGiuDataTable
        Me.Tables.Add(Me.dtDB_TabFormaGiu)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tbl As DataTable
        For Each tbl In Me.Tables
            If Object.Equals(tbl.GetType, objtype) Then
                Return CType(tbl,DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _DB_TabFormaGiu() As _DB_TabFormaGiuDataTable
        Get
            Return Me.dtDB_TabFormaGiu
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        Dim cln As dsDB_TabFormaGiu = CType(MyBase.Clone,dsDB_TabFormaGiu)
        cln.InitVars
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _DB_TabFormaGiuDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiave As DataColumn
        
        Private dcDescr As DataColumn
        
        Private dcManuale As DataColumn
        
        Private dcDataVar As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Friend Sub New()
            MyBase.New("DB_TabFormaGiu")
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
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiave = MyBase.Columns("Chiave")
            Me.dcDescr = MyBase.Columns("Descr")
            Me.dcManuale = MyBase.Columns("Manuale")
            Me.dcDataVar = MyBase.Columns("DataVar")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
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
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiave = New DataColumn("Chiave", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiave.MaxLength = 2
            MyBase.Columns.Add(Me.dcChiave)
            Me.dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescr.MaxLength = 60
            MyBase.Columns.Add(Me.dcDescr)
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
            Me.Constraints.Add(New UniqueConstraint("UqcDB_TabFormaGiu", New DataColumn() {Me.dcChiave}, true))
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
        
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiaveColumn() As DataColumn
            Get
                Return Me.dcChiave
            End Get
        End Property
        
        Public ReadOnly Property DescrColumn() As DataColumn
            Get
                Return Me.dcDescr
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
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _DB_TabFormaGiuRow
            Get
                Return CType(Me.Rows(index),_DB_TabFormaGiuRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            Dim cln As _DB_TabFormaGiuDataTable = CType(MyBase.Clone,_DB_TabFormaGiuDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_DB_TabFormaGiuRow() As _DB_TabFormaGiuRow
            Return CType(Me.NewRow,_DB_TabFormaGiuRow)
        End Function
        
        Public Sub Remove_DB_TabFormaGiuRow(ByVal row As _DB_TabFormaGiuRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_DB_TabFormaGiuRow(ByVal row As _DB_TabFormaGiuRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _DB_TabFormaGiuRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_DB_TabFormaGiuRow)
        End Function
        
        Public Function FindByKey(ByVal Chiave As String) As _DB_TabFormaGiuRow
            Return CType(Me.Rows.Find(New Object() {Chiave}),_DB_TabFormaGiuRow)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _DB_TabFormaGiuRow
        Inherits DataRowBase
        
        Private dtDB_TabFormaGiu As _DB_TabFormaGiuDataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dtDB_TabFormaGiu = CType(Me.Table,_DB_TabFormaGiuDataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dtDB_TabFormaGiu.FLAGColumn), Me.dtDB_TabFormaGiu.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtDB_TabFormaGiu.FLAGColumn), value, Me.dtDB_TabFormaGiu.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtDB_TabFormaGiu.DatVarColumn), Me.dtDB_TabFormaGiu.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtDB_TabFormaGiu.DatVarColumn), value, Me.dtDB_TabFormaGiu.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtDB_TabFormaGiu.OraVarColumn), Me.dtDB_TabFormaGiu.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtDB_TabFormaGiu.OraVarColumn), value, Me.dtDB_TabFormaGiu.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dtDB_TabFormaGiu.FlagEditColumn), Me.dtDB_TabFormaGiu.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtDB_TabFormaGiu.FlagEditColumn), value, Me.dtDB_TabFormaGiu.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property Chiave() As String
            Get
                Return Me.GetFieldString(Me(Me.dtDB_TabFormaGiu.ChiaveColumn), Me.dtDB_TabFormaGiu.ChiaveColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtDB_TabFormaGiu.ChiaveColumn), value, Me.dtDB_TabFormaGiu.ChiaveColumn.ColumnName)
            End Set
        End Property
        
        Public Property Descr() As String
            Get
                Return Me.GetFieldString(Me(Me.dtDB_TabFormaGiu.DescrColumn), Me.dtDB_TabFormaGiu.DescrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtDB_TabFormaGiu.DescrColumn), value, Me.dtDB_TabFormaGiu.DescrColumn.ColumnName)
            End Set
        End Property
        
        Public Property Manuale() As String
            Get
                Return Me.GetFieldString(Me(Me.dtDB_TabFormaGiu.ManualeColumn), Me.dtDB_TabFormaGiu.ManualeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtDB_TabFormaGiu.ManualeColumn), value, Me.dtDB_TabFormaGiu.ManualeColumn.ColumnName)
            End Set
        End Property
        
        Public Property DataVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtDB_TabFormaGiu.DataVarColumn), Me.dtDB_TabFormaGiu.DataVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtDB_TabFormaGiu.DataVarColumn), value, Me.dtDB_TabFormaGiu.DataVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtDB_TabFormaGiu.Sys_IdentityColumn), Me.dtDB_TabFormaGiu.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtDB_TabFormaGiu.Sys_IdentityColumn), value, Me.dtDB_TabFormaGiu.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
