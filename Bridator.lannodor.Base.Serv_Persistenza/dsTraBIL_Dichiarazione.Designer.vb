Imports System.Runtime.Serialization
Imports System.Xml

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dtBIL_001 As _BIL_001DataTable

    Private dtBIL_005 As _BIL_005DataTable

    Private dtBIL_006 As _BIL_006DataTable

    Private dtBIL_008 As _BIL_008DataTable

    Private dtBIL_088 As _BIL_088DataTable

    Private dtBIL_301 As _BIL_301DataTable

    Private drlBIL_001BIL_005 As DataRelation

    Private drlBIL_001BIL_006 As DataRelation

    Private drlBIL_001BIL_008 As DataRelation

    Private drlBIL_001BIL_088 As DataRelation

    Private drlBIL_001BIL_301 As DataRelation

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    'Serialization
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("BIL_001")) Is Nothing) Then
                Me.Tables.Add(New _BIL_001DataTable(ds.Tables("BIL_001")))
            End If
            If (Not (ds.Tables("BIL_005")) Is Nothing) Then
                Me.Tables.Add(New _BIL_005DataTable(ds.Tables("BIL_005")))
            End If
            If (Not (ds.Tables("BIL_006")) Is Nothing) Then
                Me.Tables.Add(New _BIL_006DataTable(ds.Tables("BIL_006")))
            End If
            If (Not (ds.Tables("BIL_008")) Is Nothing) Then
                Me.Tables.Add(New _BIL_008DataTable(ds.Tables("BIL_008")))
            End If
            If (Not (ds.Tables("BIL_088")) Is Nothing) Then
                Me.Tables.Add(New _BIL_088DataTable(ds.Tables("BIL_088")))
            End If
            If (Not (ds.Tables("BIL_301")) Is Nothing) Then
                Me.Tables.Add(New _BIL_301DataTable(ds.Tables("BIL_301")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        Me.dtBIL_001 = CType(Me.Tables("BIL_001"), _BIL_001DataTable)
        If (Not (Me.dtBIL_001) Is Nothing) Then
            Me.dtBIL_001.InitVars()
        End If
        Me.dtBIL_005 = CType(Me.Tables("BIL_005"), _BIL_005DataTable)
        If (Not (Me.dtBIL_005) Is Nothing) Then
            Me.dtBIL_005.InitVars()
        End If
        Me.dtBIL_006 = CType(Me.Tables("BIL_006"), _BIL_006DataTable)
        If (Not (Me.dtBIL_006) Is Nothing) Then
            Me.dtBIL_006.InitVars()
        End If
        Me.dtBIL_008 = CType(Me.Tables("BIL_008"), _BIL_008DataTable)
        If (Not (Me.dtBIL_008) Is Nothing) Then
            Me.dtBIL_008.InitVars()
        End If
        Me.dtBIL_088 = CType(Me.Tables("BIL_088"), _BIL_088DataTable)
        If (Not (Me.dtBIL_088) Is Nothing) Then
            Me.dtBIL_088.InitVars()
        End If
        Me.dtBIL_301 = CType(Me.Tables("BIL_301"), _BIL_301DataTable)
        If (Not (Me.dtBIL_301) Is Nothing) Then
            Me.dtBIL_301.InitVars()
        End If
        Me.drlBIL_001BIL_005 = Me.Relations("BIL_001BIL_005")
        Me.drlBIL_001BIL_006 = Me.Relations("BIL_001BIL_006")
        Me.drlBIL_001BIL_008 = Me.Relations("BIL_001BIL_008")
        Me.drlBIL_001BIL_088 = Me.Relations("BIL_001BIL_088")
        Me.drlBIL_001BIL_301 = Me.Relations("BIL_001BIL_301")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsTraBIL_Dichiarazione"
        Me.EnforceConstraints = True
        Me.dtBIL_001 = New _BIL_001DataTable
        Me.Tables.Add(Me.dtBIL_001)
        Me.dtBIL_005 = New _BIL_005DataTable
        Me.Tables.Add(Me.dtBIL_005)
        Me.dtBIL_006 = New _BIL_006DataTable
        Me.Tables.Add(Me.dtBIL_006)
        Me.dtBIL_008 = New _BIL_008DataTable
        Me.Tables.Add(Me.dtBIL_008)
        Me.dtBIL_088 = New _BIL_088DataTable
        Me.Tables.Add(Me.dtBIL_088)
        Me.dtBIL_301 = New _BIL_301DataTable
        Me.Tables.Add(Me.dtBIL_301)
        Dim fkc As ForeignKeyConstraint
        fkc = New ForeignKeyConstraint("BIL_001BIL_005", New DataColumn() {_BIL_001.KeyDicColumn}, New DataColumn() {_BIL_005.ChiavePadreColumn})
        Me.dtBIL_005.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        Me.drlBIL_001BIL_005 = New DataRelation("BIL_001BIL_005", New DataColumn() {_BIL_001.KeyDicColumn}, New DataColumn() {_BIL_005.ChiavePadreColumn})
        Me.Relations.Add(Me.drlBIL_001BIL_005)
        fkc = New ForeignKeyConstraint("BIL_001BIL_006", New DataColumn() {_BIL_001.KeyDicColumn}, New DataColumn() {_BIL_006.ChiavePadreColumn})
        Me.dtBIL_006.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        Me.drlBIL_001BIL_006 = New DataRelation("BIL_001BIL_006", New DataColumn() {_BIL_001.KeyDicColumn}, New DataColumn() {_BIL_006.ChiavePadreColumn})
        Me.Relations.Add(Me.drlBIL_001BIL_006)
        fkc = New ForeignKeyConstraint("BIL_001BIL_008", New DataColumn() {_BIL_001.KeyDicColumn}, New DataColumn() {_BIL_008.ChiavePadreColumn})
        Me.dtBIL_008.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        Me.drlBIL_001BIL_008 = New DataRelation("BIL_001BIL_008", New DataColumn() {_BIL_001.KeyDicColumn}, New DataColumn() {_BIL_008.ChiavePadreColumn})
        Me.Relations.Add(Me.drlBIL_001BIL_008)
        fkc = New ForeignKeyConstraint("BIL_001BIL_088", New DataColumn() {_BIL_001.KeyDicColumn}, New DataColumn() {_BIL_088.ChiavePadreColumn})
        Me.dtBIL_088.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        Me.drlBIL_001BIL_088 = New DataRelation("BIL_001BIL_088", New DataColumn() {_BIL_001.KeyDicColumn}, New DataColumn() {_BIL_088.ChiavePadreColumn})
        Me.Relations.Add(Me.drlBIL_001BIL_088)
        fkc = New ForeignKeyConstraint("BIL_001BIL_301", New DataColumn() {_BIL_001.KeyDicColumn}, New DataColumn() {_BIL_301.KeyDicColumn})
        Me.dtBIL_301.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        Me.drlBIL_001BIL_301 = New DataRelation("BIL_001BIL_301", New DataColumn() {_BIL_001.KeyDicColumn}, New DataColumn() {_BIL_301.KeyDicColumn})
        Me.Relations.Add(Me.drlBIL_001BIL_301)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    '''<summary>
    ''' specializzazione del metodo
    ''' in base al tipo fornito estrae la tabella relativa dal dataset
    '''</summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dtRis As DataTable
        For Each dtRis In Me.Tables
            If (Object.Equals(dtRis.GetType, objtype)) Then
                Return CType(CObj(dtRis), Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _BIL_001() As _BIL_001DataTable
        Get
            Return Me.dtBIL_001
        End Get
    End Property

    Public ReadOnly Property _BIL_005() As _BIL_005DataTable
        Get
            Return Me.dtBIL_005
        End Get
    End Property

    Public ReadOnly Property _BIL_006() As _BIL_006DataTable
        Get
            Return Me.dtBIL_006
        End Get
    End Property

    Public ReadOnly Property _BIL_008() As _BIL_008DataTable
        Get
            Return Me.dtBIL_008
        End Get
    End Property

    Public ReadOnly Property _BIL_088() As _BIL_088DataTable
        Get
            Return Me.dtBIL_088
        End Get
    End Property

    Public ReadOnly Property _BIL_301() As _BIL_301DataTable
        Get
            Return Me.dtBIL_301
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As dsTraBIL_Dichiarazione = CType(MyBase.Clone, dsTraBIL_Dichiarazione)
        cln.InitVars()
        Return cln
    End Function
End Class
