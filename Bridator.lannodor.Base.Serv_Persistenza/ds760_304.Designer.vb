Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_304
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt760_304 As _760_304DataTable
    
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
            If (Not (ds.Tables("760_304")) Is Nothing) Then
                Me.Tables.Add(New _760_304DataTable(ds.Tables("760_304")))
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
        Me.dt760_304 = CType(Me.Tables("760_304"),_760_304DataTable)
        If (Not (Me.dt760_304) Is Nothing) Then
            Me.dt760_304.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds760_304"
        Me.EnforceConstraints = true
        Me.dt760_304 = New _760_304DataTable
        Me.Tables.Add(Me.dt760_304)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each objtable As System.Data.DataTable In Me.Tables
            If objtable.GetType.Equals(objtype) Then
                Return objtable
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _760_304() As _760_304DataTable
        Get
            Return Me.dt760_304
        End Get
    End Property
    
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_304 = CType(MyBase.Clone,ds760_304)
        cln.InitVars
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_304DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As System.Data.DataColumn
        
        Private dcDatVar As System.Data.DataColumn
        
        Private dcOraVar As System.Data.DataColumn
        
        Private dcFlagEdit As System.Data.DataColumn
        
        Private dcChiavePadreDic As System.Data.DataColumn
        
        Private dcChiavePadreCustom As System.Data.DataColumn
        
        Private dcChiaveCustom As System.Data.DataColumn
        
        Private dcAltriOneri As System.Data.DataColumn
        
        Private dcErog As System.Data.DataColumn
        
        Private dcInsRiportato As System.Data.DataColumn
        
        Private dcSys_NumArc As System.Data.DataColumn
        
        Private dcSys_Identity As System.Data.DataColumn
        
        Private dcSys_NumDic As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("760_304")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcAltriOneri = Me.Columns("AltriOneri")
            Me.dcErog = Me.Columns("Erog")
            Me.dcInsRiportato = Me.Columns("InsRiportato")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            Me.Columns.Add(Me.dcChiaveCustom)
            Me.dcAltriOneri = New System.Data.DataColumn("AltriOneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAltriOneri)
            Me.dcErog = New System.Data.DataColumn("Erog", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcErog)
            Me.dcInsRiportato = New System.Data.DataColumn("InsRiportato", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcInsRiportato.MaxLength = 1
            Me.Columns.Add(Me.dcInsRiportato)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            Me.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_304", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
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
        
        Public ReadOnly Property AltriOneriColumn() As System.Data.DataColumn
            Get
                Return Me.dcAltriOneri
            End Get
        End Property
        
        Public ReadOnly Property ErogColumn() As System.Data.DataColumn
            Get
                Return Me.dcErog
            End Get
        End Property
        
        Public ReadOnly Property InsRiportatoColumn() As System.Data.DataColumn
            Get
                Return Me.dcInsRiportato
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_304Row
            Get
                Return CType(Me.Rows(index),_760_304Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_304DataTable = CType(MyBase.Clone,_760_304DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_304Row() As _760_304Row
            Return CType(Me.NewRow,_760_304Row)
        End Function
        
        Public Sub Remove_760_304Row(ByVal row As _760_304Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_304Row(ByVal row As _760_304Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_304Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_304Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_304Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_760_304Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_304Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_304 As _760_304DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_304 = CType(Me.Table,_760_304DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(me(Me.dt760_304.FLAGColumn), Me.dt760_304.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(me(Me.dt760_304.FLAGColumn), value, Me.dt760_304.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(me(Me.dt760_304.DatVarColumn), Me.dt760_304.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(me(Me.dt760_304.DatVarColumn), value, Me.dt760_304.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(me(Me.dt760_304.OraVarColumn), Me.dt760_304.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(me(Me.dt760_304.OraVarColumn), value, Me.dt760_304.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(me(Me.dt760_304.FlagEditColumn), Me.dt760_304.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(me(Me.dt760_304.FlagEditColumn), value, Me.dt760_304.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(me(Me.dt760_304.ChiavePadreDicColumn), Me.dt760_304.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(me(Me.dt760_304.ChiavePadreDicColumn), value, Me.dt760_304.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(me(Me.dt760_304.ChiavePadreCustomColumn), Me.dt760_304.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(me(Me.dt760_304.ChiavePadreCustomColumn), value, Me.dt760_304.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(me(Me.dt760_304.ChiaveCustomColumn), Me.dt760_304.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(me(Me.dt760_304.ChiaveCustomColumn), value, Me.dt760_304.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property AltriOneri() As Long
            Get
                Return Me.GetFieldlong(me(Me.dt760_304.AltriOneriColumn), Me.dt760_304.AltriOneriColumn.ColumnName,false)
            End Get
            Set
                Me.SetField(me(Me.dt760_304.AltriOneriColumn), value, Me.dt760_304.AltriOneriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriOneri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(me(Me.dt760_304.AltriOneriColumn), Me.dt760_304.AltriOneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Erog() As Long
            Get
                Return Me.GetFieldlong(me(Me.dt760_304.ErogColumn), Me.dt760_304.ErogColumn.ColumnName,false)
            End Get
            Set
                Me.SetField(me(Me.dt760_304.ErogColumn), value, Me.dt760_304.ErogColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Erog(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(me(Me.dt760_304.ErogColumn), Me.dt760_304.ErogColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property InsRiportato() As String
            Get
                Return Me.GetFieldString(me(Me.dt760_304.InsRiportatoColumn), Me.dt760_304.InsRiportatoColumn.ColumnName)
            End Get
            Set
                Me.SetField(me(Me.dt760_304.InsRiportatoColumn), value, Me.dt760_304.InsRiportatoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(me(Me.dt760_304.Sys_NumArcColumn), Me.dt760_304.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(me(Me.dt760_304.Sys_NumArcColumn), value, Me.dt760_304.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(me(Me.dt760_304.Sys_IdentityColumn), Me.dt760_304.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(me(Me.dt760_304.Sys_IdentityColumn), value, Me.dt760_304.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(me(Me.dt760_304.Sys_NumDicColumn), Me.dt760_304.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(me(Me.dt760_304.Sys_NumDicColumn), value, Me.dt760_304.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
