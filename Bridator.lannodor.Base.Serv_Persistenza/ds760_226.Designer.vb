Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_226
Inherits DataSetBase

Private dt760_226 As _760_226DataTable


    Public Sub New()
InitClass()

End Sub 

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
If strSchema IsNot Nothing Then
Dim ds As DataSet = New DataSet()
ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
If ds.Tables("760_226") IsNot Nothing Then Me.Tables.Add(New _760_226DataTable(ds.Tables("760_226")))
Me.DataSetName = ds.DataSetName
Me.EnforceConstraints = ds.EnforceConstraints
Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
InitVars()
Else
InitClass()
End If
GetSerializationData(info, context)

End Sub 

Friend Sub initvars()
dt760_226 = CType(Me.Tables("760_226"), _760_226DataTable)
If dt760_226 IsNot Nothing Then dt760_226.initVars()
End Sub


Private Sub InitClass()
Me.DataSetName = "ds760_226"
Me.EnforceConstraints = True

dt760_226 = New _760_226DataTable()
Me.Tables.Add(dt760_226)

End Sub 

Protected Overrides Function ShouldSerializeTables() As Boolean

Return False
End Function

Protected Overrides Function ShouldSerializeRelations() As Boolean

Return False
End Function

Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        For Each dt As DataTable In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return DirectCast(dt, DataTableBase)
            End If
        Next
        Return Nothing

End Function

Public ReadOnly Property _760_226() As _760_226DataTable
Get
Return dt760_226
End Get
End Property

Public Overrides Function Clone() As DataSet
Dim cln As ds760_226 = CType(MyBase.Clone, ds760_226)
cln.InitVars()
Return cln
End Function

<System.Diagnostics.DebuggerStepThrough()> _
Public Class _760_226DataTable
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
Private dcAltriOneri As DataColumn
Private dcErogazioni As DataColumn
Private dcErogazioni_Ires As DataColumn
Private dcSys_NumArc As DataColumn
Private dcSys_Identity As DataColumn
Private dcSys_NumDic As DataColumn

Friend Sub New()
            MyBase.New("760_226")
initClass()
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

Friend Sub initVars()

dcFLAG = Me.Columns("FLAG")
dcDatVar = Me.Columns("DatVar")
dcOraVar = Me.Columns("OraVar")
dcFlagEdit = Me.Columns("FlagEdit")
dcChiavePadreDic = Me.Columns("ChiavePadreDic")
dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
dcChiaveCustom = Me.Columns("ChiaveCustom")
dcCodFis = Me.Columns("CodFis")
dcAltriOneri = Me.Columns("AltriOneri")
dcErogazioni = Me.Columns("Erogazioni")
dcErogazioni_Ires = Me.Columns("Erogazioni_Ires")
dcSys_NumArc = Me.Columns("Sys_NumArc")
dcSys_Identity = Me.Columns("Sys_Identity")
dcSys_NumDic = Me.Columns("Sys_NumDic")

End Sub

Private Sub InitClass()

dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
dcFLAG.MaxLength = 1
Me.Columns.Add(dcFLAG)
dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
dcDatVar.MaxLength = 6
Me.Columns.Add(dcDatVar)
dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
dcOraVar.MaxLength = 4
Me.Columns.Add(dcOraVar)
dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
dcFlagEdit.MaxLength = 1
Me.Columns.Add(dcFlagEdit)
dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
dcChiavePadreDic.MaxLength = 4
dcChiavePadreDic.ExtendedProperties.Add("PK", True)
Me.Columns.Add(dcChiavePadreDic)
dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
dcChiavePadreCustom.MaxLength = 3
dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
Me.Columns.Add(dcChiavePadreCustom)
dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
dcChiaveCustom.MaxLength = 3
dcChiaveCustom.ExtendedProperties.Add("PK", True)
Me.Columns.Add(dcChiaveCustom)
dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
dcCodFis.MaxLength = 11
Me.Columns.Add(dcCodFis)
dcAltriOneri = New DataColumn("AltriOneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
Me.Columns.Add(dcAltriOneri)
dcErogazioni = New DataColumn("Erogazioni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
Me.Columns.Add(dcErogazioni)
dcErogazioni_Ires = New DataColumn("Erogazioni_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
Me.Columns.Add(dcErogazioni_Ires)
dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
dcSys_NumArc.MaxLength = 3
Me.Columns.Add(dcSys_NumArc)
dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
dcSys_Identity.AllowDBNull = False
dcSys_Identity.AutoIncrement = True
dcSys_Identity.AutoIncrementSeed = 1
dcSys_Identity.AutoIncrementStep = 1
Me.Columns.Add(dcSys_Identity)
dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
dcSys_NumDic.AllowDBNull = False
Me.Columns.Add(dcSys_NumDic)
Me.Constraints.Add(New UniqueConstraint("Uqc760_226", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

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

Public ReadOnly Property CodFisColumn() As DataColumn
Get
	Return dcCodFis
End Get
End Property

Public ReadOnly Property AltriOneriColumn() As DataColumn
Get
	Return dcAltriOneri
End Get
End Property

Public ReadOnly Property ErogazioniColumn() As DataColumn
Get
	Return dcErogazioni
End Get
End Property

Public ReadOnly Property Erogazioni_IresColumn() As DataColumn
Get
	Return dcErogazioni_Ires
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

Public Default ReadOnly Property Item(ByVal index As Integer) As _760_226Row
Get
	Return CType(Me.Rows(index), _760_226Row)
End Get
End Property

Public Overrides Function Clone() As DataTable
Dim cln As _760_226DataTable = CType(MyBase.Clone, _760_226DataTable)
cln.InitVars()
Return cln
End Function

Public Function New_760_226Row() As _760_226Row
Return CType(Me.NewRow, _760_226Row)
End Function

Public Sub Remove_760_226Row(ByVal row As _760_226Row)
Me.Rows.Remove(row)
End Sub

Public Sub Add_760_226Row(ByVal row As _760_226Row)
Me.Rows.Add(row)
End Sub

Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
Return Me.Rows.GetEnumerator
End Function

Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
Return New _760_226Row(builder)
End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_226Row)
        End Function


        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_226Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_226Row)

        End Function

End Class

<System.Diagnostics.DebuggerStepThrough()> _
Public Class _760_226Row
Inherits DataRowBase

Private dt760_226 As _760_226DataTable

Friend Sub New(ByVal rb As DataRowBuilder)
MyBase.New(rb)
dt760_226 = CType(Me.Table, _760_226DataTable)
End Sub

Public Property FLAG() As String
Get				
	Return GetFieldString(Me(dt760_226.FLAGColumn), dt760_226.FLAGColumn.ColumnName)
End Get
Set(ByVal Value As String)
	SetField(Me(dt760_226.FLAGColumn), Value, dt760_226.FLAGColumn.ColumnName)
End Set
End Property

Public Property DatVar() As String
Get				
	Return GetFieldString(Me(dt760_226.DatVarColumn), dt760_226.DatVarColumn.ColumnName)
End Get
Set(ByVal Value As String)
	SetField(Me(dt760_226.DatVarColumn), Value, dt760_226.DatVarColumn.ColumnName)
End Set
End Property

Public Property OraVar() As String
Get				
	Return GetFieldString(Me(dt760_226.OraVarColumn), dt760_226.OraVarColumn.ColumnName)
End Get
Set(ByVal Value As String)
	SetField(Me(dt760_226.OraVarColumn), Value, dt760_226.OraVarColumn.ColumnName)
End Set
End Property

Public Property FlagEdit() As String
Get				
	Return GetFieldString(Me(dt760_226.FlagEditColumn), dt760_226.FlagEditColumn.ColumnName)
End Get
Set(ByVal Value As String)
	SetField(Me(dt760_226.FlagEditColumn), Value, dt760_226.FlagEditColumn.ColumnName)
End Set
End Property

Public Property ChiavePadreDic() As String
Get				
	Return GetFieldString(Me(dt760_226.ChiavePadreDicColumn), dt760_226.ChiavePadreDicColumn.ColumnName)
End Get
Set(ByVal Value As String)
	SetField(Me(dt760_226.ChiavePadreDicColumn), Value, dt760_226.ChiavePadreDicColumn.ColumnName)
End Set
End Property

Public Property ChiavePadreCustom() As String
Get				
	Return GetFieldString(Me(dt760_226.ChiavePadreCustomColumn), dt760_226.ChiavePadreCustomColumn.ColumnName)
End Get
Set(ByVal Value As String)
	SetField(Me(dt760_226.ChiavePadreCustomColumn), Value, dt760_226.ChiavePadreCustomColumn.ColumnName)
End Set
End Property

Public Property ChiaveCustom() As String
Get				
	Return GetFieldString(Me(dt760_226.ChiaveCustomColumn), dt760_226.ChiaveCustomColumn.ColumnName)
End Get
Set(ByVal Value As String)
	SetField(Me(dt760_226.ChiaveCustomColumn), Value, dt760_226.ChiaveCustomColumn.ColumnName)
End Set
End Property

Public Property CodFis() As String
Get				
	Return GetFieldString(Me(dt760_226.CodFisColumn), dt760_226.CodFisColumn.ColumnName)
End Get
Set(ByVal Value As String)
	SetField(Me(dt760_226.CodFisColumn), Value, dt760_226.CodFisColumn.ColumnName)
End Set
End Property

Public Property AltriOneri() As Long
Get				
	Return GetFieldlong(Me(dt760_226.AltriOneriColumn), dt760_226.AltriOneriColumn.ColumnName, False)
End Get
Set(ByVal Value As Long)
	SetField(Me(dt760_226.AltriOneriColumn), Value, dt760_226.AltriOneriColumn.ColumnName)
End Set
End Property

Public ReadOnly Property AltriOneri(ByVal bolNegative As Boolean) As Long
Get
	Return GetFieldlong(Me(dt760_226.AltriOneriColumn), dt760_226.AltriOneriColumn.ColumnName, bolNegative)
End Get
End Property

Public Property Erogazioni() As Long
Get				
	Return GetFieldlong(Me(dt760_226.ErogazioniColumn), dt760_226.ErogazioniColumn.ColumnName, False)
End Get
Set(ByVal Value As Long)
	SetField(Me(dt760_226.ErogazioniColumn), Value, dt760_226.ErogazioniColumn.ColumnName)
End Set
End Property

Public ReadOnly Property Erogazioni(ByVal bolNegative As Boolean) As Long
Get
	Return GetFieldlong(Me(dt760_226.ErogazioniColumn), dt760_226.ErogazioniColumn.ColumnName, bolNegative)
End Get
End Property

Public Property Erogazioni_Ires() As Long
Get				
	Return GetFieldlong(Me(dt760_226.Erogazioni_IresColumn), dt760_226.Erogazioni_IresColumn.ColumnName, False)
End Get
Set(ByVal Value As Long)
	SetField(Me(dt760_226.Erogazioni_IresColumn), Value, dt760_226.Erogazioni_IresColumn.ColumnName)
End Set
End Property

Public ReadOnly Property Erogazioni_Ires(ByVal bolNegative As Boolean) As Long
Get
	Return GetFieldlong(Me(dt760_226.Erogazioni_IresColumn), dt760_226.Erogazioni_IresColumn.ColumnName, bolNegative)
End Get
End Property

Public Property Sys_NumArc() As String
Get				
	Return GetFieldString(Me(dt760_226.Sys_NumArcColumn), dt760_226.Sys_NumArcColumn.ColumnName)
End Get
Set(ByVal Value As String)
	SetField(Me(dt760_226.Sys_NumArcColumn), Value, dt760_226.Sys_NumArcColumn.ColumnName)
End Set
End Property

Public Property Sys_Identity() As Integer
Get				
	Return GetFieldInt(Me(dt760_226.Sys_IdentityColumn), dt760_226.Sys_IdentityColumn.ColumnName)
End Get
Set(ByVal Value As Integer)
	SetField(Me(dt760_226.Sys_IdentityColumn), Value, dt760_226.Sys_IdentityColumn.ColumnName)
End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_226.Sys_NumDicColumn), dt760_226.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_226.Sys_NumDicColumn), Value, dt760_226.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

End Class

End Class
