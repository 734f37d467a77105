Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_371
    Inherits DataSetBase

    Dim dt760_371 As _760_371DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If Not strSchema Is Nothing Then
            Dim newds As New DataSet
            Dim schemaReader As New XmlTextReader(New StringReader(strSchema))
            newds.ReadXmlSchema(schemaReader)


            If Not newds.Tables("760_371") Is Nothing Then Me.Tables.Add(New _760_371DataTable(newds.Tables("760_371")))

            Me.DataSetName = newds.DataSetName
            Me.EnforceConstraints = newds.EnforceConstraints
            Me.Merge(newds, False, MissingSchemaAction.Add)
            InitVars()

        Else
            InitClass()
        End If


        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt760_371 = CType(MyBase.Tables("760_371"), _760_371DataTable)
        If Not (dt760_371 Is Nothing) Then dt760_371.InitVars()
    End Sub

    Private Sub InitClass()
        MyBase.DataSetName = "ds760_371"
        Me.EnforceConstraints = True
        dt760_371 = New _760_371DataTable

        Me.Tables.Add(dt760_371)
    End Sub


    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If dt.GetType.Equals(objtype) Then
                Return dt
            End If
        Next

        Return Nothing
    End Function

    Public ReadOnly Property _760_371() As _760_371DataTable
        Get
            Return dt760_371
        End Get
    End Property


    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_371 = CType(MyBase.Clone, ds760_371)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_371DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcParIva1 As DataColumn
        Private dcParIva2 As DataColumn
        Private dcParIva3 As DataColumn
        Private dcParIva4 As DataColumn
        Private dcParIva5 As DataColumn
        Private dcParIva6 As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn


        Friend Sub New()
            MyBase.New("760_371")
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

            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)

            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)

            Me.dcParIva1 = New DataColumn("ParIva1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva1.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva1)

            Me.dcParIva2 = New DataColumn("ParIva2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva2.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva2)

            Me.dcParIva3 = New DataColumn("ParIva3", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva3.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva3)

            Me.dcParIva4 = New DataColumn("ParIva4", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva4.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva4)

            Me.dcParIva5 = New DataColumn("ParIva5", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva5.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva5)

            Me.dcParIva6 = New DataColumn("ParIva6", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva6.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva6)

            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)

            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)

            Me.Constraints.Add(New UniqueConstraint("Uqc760_371", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, True))

        End Sub

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property ParIva1Column() As DataColumn
            Get
                Return Me.dcParIva1
            End Get
        End Property

        Public ReadOnly Property ParIva2Column() As DataColumn
            Get
                Return Me.dcParIva2
            End Get
        End Property

        Public ReadOnly Property ParIva3Column() As DataColumn
            Get
                Return Me.dcParIva3
            End Get
        End Property

        Public ReadOnly Property ParIva4Column() As DataColumn
            Get
                Return Me.dcParIva4
            End Get
        End Property

        Public ReadOnly Property ParIva5Column() As DataColumn
            Get
                Return Me.dcParIva5
            End Get
        End Property

        Public ReadOnly Property ParIva6Column() As DataColumn
            Get
                Return Me.dcParIva6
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_371Row
            Get
                Return CType(Me.Rows(index), _760_371Row)
            End Get
        End Property


        Public Overrides Function Clone() As DataTable
            Dim cln As _760_371DataTable = CType(MyBase.Clone, _760_371DataTable)

            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_371Row() As _760_371Row

            Return CType(Me.NewRow, _760_371Row)

        End Function

        Public Sub Remove_760_371Row(ByVal row As _760_371Row)

            Me.Rows.Remove(row)

        End Sub


        Public Sub Add_760_371Row(ByVal row As _760_371Row)

            Me.Rows.Add(row)

        End Sub


        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            Return Me.Rows.GetEnumerator()

        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _760_371Row(builder)

        End Function

        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_760_371Row)

        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_371Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_371Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_371Row
        Inherits DataRowBase


        Private dt760_371 As _760_371DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            Me.dt760_371 = CType(Me.Table, _760_371DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_371.FLAGColumn), Me.dt760_371.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_371.FLAGColumn), Value, Me.dt760_371.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_371.ChiavePadreColumn), Me.dt760_371.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_371.ChiavePadreColumn), Value, Me.dt760_371.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_371.ChiaveCustomColumn), Me.dt760_371.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_371.ChiaveCustomColumn), Value, Me.dt760_371.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_371.ChiaveMovColumn), Me.dt760_371.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_371.ChiaveMovColumn), Value, Me.dt760_371.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property ParIva1() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_371.ParIva1Column), Me.dt760_371.ParIva1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_371.ParIva1Column), Value, Me.dt760_371.ParIva1Column.ColumnName)
            End Set
        End Property

        Public Property ParIva2() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_371.ParIva2Column), Me.dt760_371.ParIva2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_371.ParIva2Column), Value, Me.dt760_371.ParIva2Column.ColumnName)
            End Set
        End Property

        Public Property ParIva3() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_371.ParIva3Column), Me.dt760_371.ParIva3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_371.ParIva3Column), Value, Me.dt760_371.ParIva3Column.ColumnName)
            End Set
        End Property

        Public Property ParIva4() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_371.ParIva4Column), Me.dt760_371.ParIva4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_371.ParIva4Column), Value, Me.dt760_371.ParIva4Column.ColumnName)
            End Set
        End Property

        Public Property ParIva5() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_371.ParIva5Column), Me.dt760_371.ParIva5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_371.ParIva5Column), Value, Me.dt760_371.ParIva5Column.ColumnName)
            End Set
        End Property

        Public Property ParIva6() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_371.ParIva6Column), Me.dt760_371.ParIva6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_371.ParIva6Column), Value, Me.dt760_371.ParIva6Column.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me.Item(Me.dt760_371.Sys_IdentityColumn), Me.dt760_371.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me.Item(Me.dt760_371.Sys_IdentityColumn), Value, Me.dt760_371.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As Integer
            Get
                Return GetFieldInt(Me.Item(Me.dt760_371.Sys_ProcessIdColumn), Me.dt760_371.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me.Item(Me.dt760_371.Sys_ProcessIdColumn), Value, Me.dt760_371.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As Integer
            Get
                Return GetFieldInt(Me.Item(Me.dt760_371.Sys_UserNumberColumn), Me.dt760_371.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me.Item(Me.dt760_371.Sys_UserNumberColumn), Value, Me.dt760_371.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
