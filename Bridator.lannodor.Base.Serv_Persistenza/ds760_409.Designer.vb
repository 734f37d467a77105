Option Strict On
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_409
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt760_409 As _760_409DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_409")) Is Nothing) Then
                Me.Tables.Add(New _760_409DataTable(ds.Tables("760_409")))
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
        Me.dt760_409 = CType(Me.Tables("760_409"),_760_409DataTable)
        If (Not (Me.dt760_409) Is Nothing) Then
            Me.dt760_409.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds760_409"
        Me.EnforceConstraints = true
        Me.dt760_409 = New _760_409DataTable
        Me.Tables.Add(Me.dt760_409)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim itm as System.Data.DataTable
        For Each itm In Tables
            If Object.Equals(itm.GetType, objtype) Then Return CType(itm, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _760_409() As _760_409DataTable
        Get
            Return Me.dt760_409
        End Get
    End Property
    
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_409 = CType(MyBase.Clone,ds760_409)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_409DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As System.Data.DataColumn
        
        Private dcDatVar As System.Data.DataColumn
        
        Private dcOraVar As System.Data.DataColumn
        
        Private dcFlagEdit As System.Data.DataColumn
        
        Private dcChiavePadreDic As System.Data.DataColumn
        
        Private dcChiavePadreCustom As System.Data.DataColumn
        
        Private dcChiaveCustom As System.Data.DataColumn
        
        Private dcChiaveMov As System.Data.DataColumn
        
        Private dcParIva1 As System.Data.DataColumn
        
        Private dcParIva2 As System.Data.DataColumn
        
        Private dcParIva3 As System.Data.DataColumn
        
        Private dcParIva4 As System.Data.DataColumn
        
        Private dcParIva5 As System.Data.DataColumn
        
        Private dcParIva6 As System.Data.DataColumn
        
        Private dcSys_NumArc As System.Data.DataColumn
        
        Private dcSys_Identity As System.Data.DataColumn
        
        Private dcSys_NumDic As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("760_409")
            Me.InitClass
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcParIva1 = MyBase.Columns("ParIva1")
            Me.dcParIva2 = MyBase.Columns("ParIva2")
            Me.dcParIva3 = MyBase.Columns("ParIva3")
            Me.dcParIva4 = MyBase.Columns("ParIva4")
            Me.dcParIva5 = MyBase.Columns("ParIva5")
            Me.dcParIva6 = MyBase.Columns("ParIva6")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcParIva1 = New System.Data.DataColumn("ParIva1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva1.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva1)
            Me.dcParIva2 = New System.Data.DataColumn("ParIva2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva2.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva2)
            Me.dcParIva3 = New System.Data.DataColumn("ParIva3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva3.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva3)
            Me.dcParIva4 = New System.Data.DataColumn("ParIva4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva4.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva4)
            Me.dcParIva5 = New System.Data.DataColumn("ParIva5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva5.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva5)
            Me.dcParIva6 = New System.Data.DataColumn("ParIva6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva6.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva6)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_409", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, true))
        End Sub
        
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        
        Public ReadOnly Property ParIva1Column() As System.Data.DataColumn
            Get
                Return Me.dcParIva1
            End Get
        End Property
        
        Public ReadOnly Property ParIva2Column() As System.Data.DataColumn
            Get
                Return Me.dcParIva2
            End Get
        End Property
        
        Public ReadOnly Property ParIva3Column() As System.Data.DataColumn
            Get
                Return Me.dcParIva3
            End Get
        End Property
        
        Public ReadOnly Property ParIva4Column() As System.Data.DataColumn
            Get
                Return Me.dcParIva4
            End Get
        End Property
        
        Public ReadOnly Property ParIva5Column() As System.Data.DataColumn
            Get
                Return Me.dcParIva5
            End Get
        End Property
        
        Public ReadOnly Property ParIva6Column() As System.Data.DataColumn
            Get
                Return Me.dcParIva6
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_409Row
            Get
                Return CType(Me.Rows(index),_760_409Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable
            Dim dtClone As _760_409DataTable = CType(MyBase.Clone,_760_409DataTable)
            dtClone.InitVars
            Return dtClone
        End Function
        
        Public Function New_760_409Row() As _760_409Row
            Return CType(Me.NewRow,_760_409Row)
        End Function
        
        Public Sub Remove_760_409Row(ByVal row As _760_409Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_409Row(ByVal row As _760_409Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_409Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_409Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_409Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}),_760_409Row)
        End Function
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_409Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_409 As _760_409DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_409 = CType(Me.Table,_760_409DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_409.FLAGColumn), Me.dt760_409.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_409.FLAGColumn), value, Me.dt760_409.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_409.DatVarColumn), Me.dt760_409.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_409.DatVarColumn), value, Me.dt760_409.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_409.OraVarColumn), Me.dt760_409.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_409.OraVarColumn), value, Me.dt760_409.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_409.FlagEditColumn), Me.dt760_409.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_409.FlagEditColumn), value, Me.dt760_409.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_409.ChiavePadreDicColumn), Me.dt760_409.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_409.ChiavePadreDicColumn), value, Me.dt760_409.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_409.ChiavePadreCustomColumn), Me.dt760_409.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_409.ChiavePadreCustomColumn), value, Me.dt760_409.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_409.ChiaveCustomColumn), Me.dt760_409.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_409.ChiaveCustomColumn), value, Me.dt760_409.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_409.ChiaveMovColumn), Me.dt760_409.ChiaveMovColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_409.ChiaveMovColumn), value, Me.dt760_409.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        Public Property ParIva1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_409.ParIva1Column), Me.dt760_409.ParIva1Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_409.ParIva1Column), value, Me.dt760_409.ParIva1Column.ColumnName)
            End Set
        End Property
        
        Public Property ParIva2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_409.ParIva2Column), Me.dt760_409.ParIva2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_409.ParIva2Column), value, Me.dt760_409.ParIva2Column.ColumnName)
            End Set
        End Property
        
        Public Property ParIva3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_409.ParIva3Column), Me.dt760_409.ParIva3Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_409.ParIva3Column), value, Me.dt760_409.ParIva3Column.ColumnName)
            End Set
        End Property
        
        Public Property ParIva4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_409.ParIva4Column), Me.dt760_409.ParIva4Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_409.ParIva4Column), value, Me.dt760_409.ParIva4Column.ColumnName)
            End Set
        End Property
        
        Public Property ParIva5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_409.ParIva5Column), Me.dt760_409.ParIva5Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_409.ParIva5Column), value, Me.dt760_409.ParIva5Column.ColumnName)
            End Set
        End Property
        
        Public Property ParIva6() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_409.ParIva6Column), Me.dt760_409.ParIva6Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_409.ParIva6Column), value, Me.dt760_409.ParIva6Column.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_409.Sys_NumArcColumn), Me.dt760_409.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_409.Sys_NumArcColumn), value, Me.dt760_409.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_409.Sys_IdentityColumn), Me.dt760_409.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dt760_409.Sys_IdentityColumn), value, Me.dt760_409.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_409.Sys_NumDicColumn), Me.dt760_409.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dt760_409.Sys_NumDicColumn), value, Me.dt760_409.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
