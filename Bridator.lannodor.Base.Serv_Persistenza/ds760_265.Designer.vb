Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_265
    Inherits DataSetBase
    
    Private dt760_265 As _760_265DataTable
    
    Public Sub New()
        Call InitClass()
    End Sub
    
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If (Not (ds.Tables("760_265")) Is Nothing) Then
                Me.Tables.Add(New _760_265DataTable(ds.Tables("760_265")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Call InitVars()
        Else
            Call InitClass()
        End If
        Call GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dt760_265 = CType(Me.Tables("760_265"), _760_265DataTable)
        If (Not (Me.dt760_265) Is Nothing) Then
            Call Me.dt760_265.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "ds760_265"
        Me.EnforceConstraints = True
        Me.dt760_265 = New _760_265DataTable
        Me.Tables.Add(Me.dt760_265)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim table As DataTable
        For Each table In Me.Tables
            If Object.Equals(table.GetType, objtype) Then
                Return CType(table, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _760_265() As _760_265DataTable
        Get
            Return Me.dt760_265
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        Dim ds760_265 As ds760_265 = CType(MyBase.Clone, ds760_265)
        Call ds760_265.InitVars
        Return ds760_265
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_265DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadreDic As DataColumn
        
        Private dcChiavePadreCustom As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcCodFis As DataColumn
        
        Private dcEccUtil As DataColumn
        
        Private dcAcc1 As DataColumn
        
        Private dcAcc2 As DataColumn
        
        Private dcOpStra As DataColumn
        
        Private dcCreRivRec As DataColumn
        
        Private dcRecImpSost As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        Friend Sub New()
            MyBase.New("760_265")
            Call InitClass()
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
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcEccUtil = MyBase.Columns("EccUtil")
            Me.dcAcc1 = MyBase.Columns("Acc1")
            Me.dcAcc2 = MyBase.Columns("Acc2")
            Me.dcOpStra = MyBase.Columns("OpStra")
            Me.dcCreRivRec = MyBase.Columns("CreRivRec")
            Me.dcRecImpSost = MyBase.Columns("RecImpSost")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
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
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcCodFis)
            Me.dcEccUtil = New DataColumn("EccUtil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccUtil)
            Me.dcAcc1 = New DataColumn("Acc1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAcc1)
            Me.dcAcc2 = New DataColumn("Acc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAcc2)
            Me.dcOpStra = New DataColumn("OpStra", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOpStra.MaxLength = 1
            MyBase.Columns.Add(Me.dcOpStra)
            Me.dcCreRivRec = New DataColumn("CreRivRec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCreRivRec)
            Me.dcRecImpSost = New DataColumn("RecImpSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRecImpSost)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_265", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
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
        
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        
        Public ReadOnly Property EccUtilColumn() As DataColumn
            Get
                Return Me.dcEccUtil
            End Get
        End Property
        
        Public ReadOnly Property Acc1Column() As DataColumn
            Get
                Return Me.dcAcc1
            End Get
        End Property
        
        Public ReadOnly Property Acc2Column() As DataColumn
            Get
                Return Me.dcAcc2
            End Get
        End Property
        
        Public ReadOnly Property OpStraColumn() As DataColumn
            Get
                Return Me.dcOpStra
            End Get
        End Property
        
        Public ReadOnly Property CreRivRecColumn() As DataColumn
            Get
                Return Me.dcCreRivRec
            End Get
        End Property
        
        Public ReadOnly Property RecImpSostColumn() As DataColumn
            Get
                Return Me.dcRecImpSost
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_265Row
            Get
                Return CType(Me.Rows(index), _760_265Row)
            End Get
        End Property
        
        Public Overloads Overrides Function Clone() As DataTable
            Dim cln760_265 As _760_265DataTable = CType(MyBase.Clone, _760_265DataTable)
            Call cln760_265.InitVars
            Return cln760_265
        End Function
        
        Public Function New_760_265Row() As _760_265Row
            Return CType(Me.NewRow, _760_265Row)
        End Function
        
        Public Sub Remove_760_265Row(ByVal row As _760_265Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_265Row(ByVal row As _760_265Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_265Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_265Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_265Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_265Row)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_265Row
        Inherits DataRowBase
        
        Private dt760_265 As _760_265DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_265 = CType(Me.Table, _760_265DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_265.FLAGColumn), Me.dt760_265.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_265.FLAGColumn), value, Me.dt760_265.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_265.DatVarColumn), Me.dt760_265.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_265.DatVarColumn), value, Me.dt760_265.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_265.OraVarColumn), Me.dt760_265.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_265.OraVarColumn), value, Me.dt760_265.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_265.FlagEditColumn), Me.dt760_265.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_265.FlagEditColumn), value, Me.dt760_265.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_265.ChiavePadreDicColumn), Me.dt760_265.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_265.ChiavePadreDicColumn), value, Me.dt760_265.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_265.ChiavePadreCustomColumn), Me.dt760_265.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_265.ChiavePadreCustomColumn), value, Me.dt760_265.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_265.ChiaveCustomColumn), Me.dt760_265.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_265.ChiaveCustomColumn), value, Me.dt760_265.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_265.CodFisColumn), Me.dt760_265.CodFisColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_265.CodFisColumn), value, Me.dt760_265.CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property EccUtil() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_265.EccUtilColumn), Me.dt760_265.EccUtilColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_265.EccUtilColumn), value, Me.dt760_265.EccUtilColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccUtil(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_265.EccUtilColumn), Me.dt760_265.EccUtilColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Acc1() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_265.Acc1Column), Me.dt760_265.Acc1Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_265.Acc1Column), value, Me.dt760_265.Acc1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Acc1(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_265.Acc1Column), Me.dt760_265.Acc1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Acc2() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_265.Acc2Column), Me.dt760_265.Acc2Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_265.Acc2Column), value, Me.dt760_265.Acc2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Acc2(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_265.Acc2Column), Me.dt760_265.Acc2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property OpStra() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_265.OpStraColumn), Me.dt760_265.OpStraColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_265.OpStraColumn), value, Me.dt760_265.OpStraColumn.ColumnName)
            End Set
        End Property
        
        Public Property CreRivRec() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_265.CreRivRecColumn), Me.dt760_265.CreRivRecColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_265.CreRivRecColumn), value, Me.dt760_265.CreRivRecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreRivRec(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_265.CreRivRecColumn), Me.dt760_265.CreRivRecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RecImpSost() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_265.RecImpSostColumn), Me.dt760_265.RecImpSostColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_265.RecImpSostColumn), value, Me.dt760_265.RecImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RecImpSost(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_265.RecImpSostColumn), Me.dt760_265.RecImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_265.Sys_NumArcColumn), Me.dt760_265.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_265.Sys_NumArcColumn), value, Me.dt760_265.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_265.Sys_IdentityColumn), Me.dt760_265.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_265.Sys_IdentityColumn), value, Me.dt760_265.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_265.Sys_NumDicColumn), Me.dt760_265.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_265.Sys_NumDicColumn), value, Me.dt760_265.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
