Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Collections
Imports System.ComponentModel
Imports System.Xml

<Serializable(), DebuggerStepThrough()> _
    Public Class ds760_403
    Inherits DataSetBase

    Private dt760_403 As _760_403DataTable
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_403") Is Nothing) Then
                Me.Tables.Add(New _760_403DataTable(ds.Tables("760_403")))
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
        dt760_403 = CType(Me.Tables("760_403"), _760_403DataTable)
        If Not dt760_403 Is Nothing Then
            dt760_403.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_403"
        Me.EnforceConstraints = True
        dt760_403 = New _760_403DataTable
        Me.Tables.Add(dt760_403)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tb As DataTable
        For Each tb In Me.Tables
            If tb.GetType.Equals(objtype) Then
                Return tb
            End If
        Next
        Return Nothing
    End Function
    Public ReadOnly Property _760_403() As _760_403DataTable
        Get
            Return dt760_403
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_403 = CType(MyBase.Clone, ds760_403)
        cln.InitVars()
        Return cln
    End Function


    <DebuggerStepThrough()> _
    Public Class _760_403DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcRipContab As DataColumn
        Private dcTotaleErog As DataColumn
        Private dcErogLibLettA As DataColumn
        Private dcErogLibLettB As DataColumn
        Private dcErogLibLettD As DataColumn
        Private dcErogLibLettG As DataColumn
        Private dcErogLibLettH As DataColumn
        Private dcErogLibLettO As DataColumn
        Private dcErogLibLettDed As DataColumn
        Private dcErogLibLettO_ter As DataColumn
        Private dcErogLib17bis As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_403")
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

        Friend Sub InitVars()

            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcRipContab = MyBase.Columns("RipContab")
            dcTotaleErog = MyBase.Columns("TotaleErog")
            dcErogLibLettA = MyBase.Columns("ErogLibLettA")
            dcErogLibLettB = MyBase.Columns("ErogLibLettB")
            dcErogLibLettD = MyBase.Columns("ErogLibLettD")
            dcErogLibLettG = MyBase.Columns("ErogLibLettG")
            dcErogLibLettH = MyBase.Columns("ErogLibLettH")
            dcErogLibLettO = MyBase.Columns("ErogLibLettO")
            dcErogLibLettDed = MyBase.Columns("ErogLibLettDed")
            dcErogLibLettO_ter = MyBase.Columns("ErogLibLettO_ter")
            dcErogLib17bis = MyBase.Columns("ErogLib17bis")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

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

            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreMov)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcRipContab = New DataColumn("RipContab", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRipContab.MaxLength = 1
            MyBase.Columns.Add(dcRipContab)

            dcTotaleErog = New DataColumn("TotaleErog", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotaleErog)

            dcErogLibLettA = New DataColumn("ErogLibLettA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLibLettA)

            dcErogLibLettB = New DataColumn("ErogLibLettB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLibLettB)

            dcErogLibLettD = New DataColumn("ErogLibLettD", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLibLettD)

            dcErogLibLettG = New DataColumn("ErogLibLettG", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLibLettG)

            dcErogLibLettH = New DataColumn("ErogLibLettH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLibLettH)

            dcErogLibLettO = New DataColumn("ErogLibLettO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLibLettO)

            dcErogLibLettDed = New DataColumn("ErogLibLettDed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLibLettDed)

            dcErogLibLettO_ter = New DataColumn("ErogLibLettO_ter", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLibLettO_ter)

            dcErogLib17bis = New DataColumn("ErogLib17bis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcErogLib17bis)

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

            Me.Constraints.Add(New UniqueConstraint("Uqc760_403", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return dcChiavePadreMov
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property RipContabColumn() As DataColumn
            Get
                Return dcRipContab
            End Get
        End Property

        Public ReadOnly Property TotaleErogColumn() As DataColumn
            Get
                Return dcTotaleErog
            End Get
        End Property

        Public ReadOnly Property ErogLibLettAColumn() As DataColumn
            Get
                Return dcErogLibLettA
            End Get
        End Property

        Public ReadOnly Property ErogLibLettBColumn() As DataColumn
            Get
                Return dcErogLibLettB
            End Get
        End Property

        Public ReadOnly Property ErogLibLettDColumn() As DataColumn
            Get
                Return dcErogLibLettD
            End Get
        End Property

        Public ReadOnly Property ErogLibLettGColumn() As DataColumn
            Get
                Return dcErogLibLettG
            End Get
        End Property

        Public ReadOnly Property ErogLibLettHColumn() As DataColumn
            Get
                Return dcErogLibLettH
            End Get
        End Property

        Public ReadOnly Property ErogLibLettOColumn() As DataColumn
            Get
                Return dcErogLibLettO
            End Get
        End Property

        Public ReadOnly Property ErogLibLettDedColumn() As DataColumn
            Get
                Return dcErogLibLettDed
            End Get
        End Property

        Public ReadOnly Property ErogLibLettO_terColumn() As DataColumn
            Get
                Return dcErogLibLettO_ter
            End Get
        End Property

        Public ReadOnly Property ErogLib17bisColumn() As DataColumn
            Get
                Return dcErogLib17bis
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_403Row
            Get
                Return CType(Me.Rows(index), _760_403Row)
            End Get
        End Property
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_403DataTable = CType(MyBase.Clone, _760_403DataTable)
            cln.InitVars()
            Return cln
        End Function


        Public Function New_760_403Row() As _760_403Row
            Return CType(Me.NewRow, _760_403Row)
        End Function

        Public Sub Remove_760_403Row(ByVal row As _760_403Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_403Row(ByVal row As _760_403Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_403Row(builder)
        End Function
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_403Row)
        End Function
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_403Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_403Row)
        End Function
    End Class
    <DebuggerStepThrough()> _
    Public Class _760_403Row
        Inherits DataRowBase

        Private dt760_403 As _760_403DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_403 = CType(Me.Table, _760_403DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_403.FLAGColumn), dt760_403.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_403.FLAGColumn), Value, dt760_403.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_403.DatVarColumn), dt760_403.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_403.DatVarColumn), Value, dt760_403.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_403.OraVarColumn), dt760_403.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_403.OraVarColumn), Value, dt760_403.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_403.FlagEditColumn), dt760_403.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_403.FlagEditColumn), Value, dt760_403.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_403.ChiavePadreDicColumn), dt760_403.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_403.ChiavePadreDicColumn), Value, dt760_403.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_403.ChiavePadreCustomColumn), dt760_403.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_403.ChiavePadreCustomColumn), Value, dt760_403.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return GetFieldString(Me(dt760_403.ChiavePadreMovColumn), dt760_403.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_403.ChiavePadreMovColumn), Value, dt760_403.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_403.ChiaveCustomColumn), dt760_403.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_403.ChiaveCustomColumn), Value, dt760_403.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property RipContab() As String
            Get
                Return GetFieldString(Me(dt760_403.RipContabColumn), dt760_403.RipContabColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_403.RipContabColumn), Value, dt760_403.RipContabColumn.ColumnName)
            End Set
        End Property

        Public Property TotaleErog() As decimal
            Get
                Return GetFieldDec(Me(dt760_403.TotaleErogColumn), dt760_403.TotaleErogColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_403.TotaleErogColumn), Value, dt760_403.TotaleErogColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotaleErog(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_403.TotaleErogColumn), dt760_403.TotaleErogColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettA() As decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLibLettAColumn), dt760_403.ErogLibLettAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_403.ErogLibLettAColumn), Value, dt760_403.ErogLibLettAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLibLettAColumn), dt760_403.ErogLibLettAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettB() As decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLibLettBColumn), dt760_403.ErogLibLettBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_403.ErogLibLettBColumn), Value, dt760_403.ErogLibLettBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLibLettBColumn), dt760_403.ErogLibLettBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettD() As decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLibLettDColumn), dt760_403.ErogLibLettDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_403.ErogLibLettDColumn), Value, dt760_403.ErogLibLettDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLibLettDColumn), dt760_403.ErogLibLettDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettG() As decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLibLettGColumn), dt760_403.ErogLibLettGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_403.ErogLibLettGColumn), Value, dt760_403.ErogLibLettGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettG(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLibLettGColumn), dt760_403.ErogLibLettGColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettH() As decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLibLettHColumn), dt760_403.ErogLibLettHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_403.ErogLibLettHColumn), Value, dt760_403.ErogLibLettHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLibLettHColumn), dt760_403.ErogLibLettHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettO() As decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLibLettOColumn), dt760_403.ErogLibLettOColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_403.ErogLibLettOColumn), Value, dt760_403.ErogLibLettOColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLibLettOColumn), dt760_403.ErogLibLettOColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettDed() As decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLibLettDedColumn), dt760_403.ErogLibLettDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_403.ErogLibLettDedColumn), Value, dt760_403.ErogLibLettDedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettDed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLibLettDedColumn), dt760_403.ErogLibLettDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLibLettO_ter() As decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLibLettO_terColumn), dt760_403.ErogLibLettO_terColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_403.ErogLibLettO_terColumn), Value, dt760_403.ErogLibLettO_terColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLibLettO_ter(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLibLettO_terColumn), dt760_403.ErogLibLettO_terColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ErogLib17bis() As decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLib17bisColumn), dt760_403.ErogLib17bisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_403.ErogLib17bisColumn), Value, dt760_403.ErogLib17bisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ErogLib17bis(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_403.ErogLib17bisColumn), dt760_403.ErogLib17bisColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_403.Sys_NumArcColumn), dt760_403.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_403.Sys_NumArcColumn), Value, dt760_403.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt760_403.Sys_IdentityColumn), dt760_403.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_403.Sys_IdentityColumn), Value, dt760_403.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt760_403.Sys_NumDicColumn), dt760_403.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_403.Sys_NumDicColumn), Value, dt760_403.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
