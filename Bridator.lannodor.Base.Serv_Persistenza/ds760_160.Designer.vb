Option Strict Off
Option Explicit On

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_160
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt760_160 As _760_160DataTable

    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If strSchema IsNot Nothing Then
            Dim ds As New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (ds.Tables("760_160") IsNot Nothing) Then
                Me.Tables.Add(New _760_160DataTable(ds.Tables("760_160")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        Me.dt760_160 = CType(MyBase.Tables("760_160"), _760_160DataTable)
        If (Me.dt760_160 IsNot Nothing) Then
            Me.dt760_160.InitVars()

        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_160"
        Me.EnforceConstraints = True

        Me.dt760_160 = New _760_160DataTable()
        MyBase.Tables.Add(dt760_160)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_Defbase.DataTableBase
        Dim table As Data.DataTable
        For Each table In Me.Tables
            If table.GetType.Equals(objtype) Then
                Return table
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_160() As _760_160DataTable
        Get
            Return Me.dt760_160
        End Get

    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_160 = CType(MyBase.Clone, ds760_160)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_160DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As Data.DataColumn
        Private dcDatVar As Data.DataColumn
        Private dcOraVar As Data.DataColumn
        Private dcFlagEdit As Data.DataColumn
        Private dcChiavePadreDic As Data.DataColumn
        Private dcChiavePadreCustom As Data.DataColumn
        Private dcChiaveCustom As Data.DataColumn
        Private dcChiaveMov As Data.DataColumn
        Private dcAnno_1 As Data.DataColumn
        Private dcValore_1 As Data.DataColumn
        Private dcAnno_2 As Data.DataColumn
        Private dcValore_2 As Data.DataColumn
        Private dcAnno_3 As Data.DataColumn
        Private dcValore_3 As Data.DataColumn
        Private dcAnno_4 As Data.DataColumn
        Private dcValore_4 As Data.DataColumn
        Private dcAnno_5 As Data.DataColumn
        Private dcValore_5 As Data.DataColumn
        Private dcAnno_6 As Data.DataColumn
        Private dcValore_6 As Data.DataColumn
        Private dcAnno_7 As Data.DataColumn
        Private dcValore_7 As Data.DataColumn
        Private dcAnno_8 As Data.DataColumn
        Private dcValore_8 As Data.DataColumn
        Private dcSys_NumArc As Data.DataColumn
        Private dcSys_Identity As Data.DataColumn
        Private dcSys_NumDic As Data.DataColumn

        Friend Sub New()
            MyBase.New("760_160")
            Me.InitClass()


            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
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
            Me.dcChiaveMov = Me.Columns("ChiaveMov")
            Me.dcAnno_1 = Me.Columns("Anno_1")
            Me.dcValore_1 = Me.Columns("Valore_1")
            Me.dcAnno_2 = Me.Columns("Anno_2")
            Me.dcValore_2 = Me.Columns("Valore_2")
            Me.dcAnno_3 = Me.Columns("Anno_3")
            Me.dcValore_3 = Me.Columns("Valore_3")
            Me.dcAnno_4 = Me.Columns("Anno_4")
            Me.dcValore_4 = Me.Columns("Valore_4")
            Me.dcAnno_5 = Me.Columns("Anno_5")
            Me.dcValore_5 = Me.Columns("Valore_5")
            Me.dcAnno_6 = Me.Columns("Anno_6")
            Me.dcValore_6 = Me.Columns("Valore_6")
            Me.dcAnno_7 = Me.Columns("Anno_7")
            Me.dcValore_7 = Me.Columns("Valore_7")
            Me.dcAnno_8 = Me.Columns("Anno_8")
            Me.dcValore_8 = Me.Columns("Valore_8")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub


        Private Sub InitClass()
            Me.dcFLAG = New Data.DataColumn("FLAG", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Data.DataColumn("DatVar", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New Data.DataColumn("OraVar", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New Data.DataColumn("FlagEdit", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcAnno_1 = New Data.DataColumn("Anno_1", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcAnno_1.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno_1)
            Me.dcValore_1 = New Data.DataColumn("Valore_1", GetType(Int64), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValore_1)
            Me.dcAnno_2 = New Data.DataColumn("Anno_2", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcAnno_2.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno_2)
            Me.dcValore_2 = New Data.DataColumn("Valore_2", GetType(Int64), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValore_2)
            Me.dcAnno_3 = New Data.DataColumn("Anno_3", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcAnno_3.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno_3)
            Me.dcValore_3 = New Data.DataColumn("Valore_3", GetType(Int64), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValore_3)
            Me.dcAnno_4 = New Data.DataColumn("Anno_4", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcAnno_4.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno_4)
            Me.dcValore_4 = New Data.DataColumn("Valore_4", GetType(Int64), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValore_4)
            Me.dcAnno_5 = New Data.DataColumn("Anno_5", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcAnno_5.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno_5)
            Me.dcValore_5 = New Data.DataColumn("Valore_5", GetType(Int64), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValore_5)
            Me.dcAnno_6 = New Data.DataColumn("Anno_6", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcAnno_6.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno_6)
            Me.dcValore_6 = New Data.DataColumn("Valore_6", GetType(Int64), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValore_6)
            Me.dcAnno_7 = New Data.DataColumn("Anno_7", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcAnno_7.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno_7)
            Me.dcValore_7 = New Data.DataColumn("Valore_7", GetType(Int64), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValore_7)
            Me.dcAnno_8 = New Data.DataColumn("Anno_8", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcAnno_8.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno_8)
            Me.dcValore_8 = New Data.DataColumn("Valore_8", GetType(Int64), Nothing, Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcValore_8)
            Me.dcSys_NumArc = New Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_160", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As Data.DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property Anno_1Column() As Data.DataColumn
            Get
                Return Me.dcAnno_1
            End Get
        End Property

        Public ReadOnly Property Valore_1Column() As Data.DataColumn
            Get
                Return Me.dcValore_1
            End Get
        End Property

        Public ReadOnly Property Anno_2Column() As Data.DataColumn
            Get
                Return Me.dcAnno_2
            End Get
        End Property

        Public ReadOnly Property Valore_2Column() As Data.DataColumn
            Get
                Return Me.dcValore_2
            End Get
        End Property

        Public ReadOnly Property Anno_3Column() As Data.DataColumn
            Get
                Return Me.dcAnno_3
            End Get
        End Property

        Public ReadOnly Property Valore_3Column() As Data.DataColumn
            Get
                Return Me.dcValore_3
            End Get
        End Property

        Public ReadOnly Property Anno_4Column() As Data.DataColumn
            Get
                Return Me.dcAnno_4
            End Get
        End Property

        Public ReadOnly Property Valore_4Column() As Data.DataColumn
            Get
                Return Me.dcValore_4
            End Get
        End Property

        Public ReadOnly Property Anno_5Column() As Data.DataColumn
            Get
                Return Me.dcAnno_5
            End Get
        End Property

        Public ReadOnly Property Valore_5Column() As Data.DataColumn
            Get
                Return Me.dcValore_5
            End Get
        End Property

        Public ReadOnly Property Anno_6Column() As Data.DataColumn
            Get
                Return Me.dcAnno_6
            End Get
        End Property

        Public ReadOnly Property Valore_6Column() As Data.DataColumn
            Get
                Return Me.dcValore_6
            End Get
        End Property

        Public ReadOnly Property Anno_7Column() As Data.DataColumn
            Get
                Return Me.dcAnno_7
            End Get
        End Property

        Public ReadOnly Property Valore_7Column() As Data.DataColumn
            Get
                Return Me.dcValore_7
            End Get
        End Property

        Public ReadOnly Property Anno_8Column() As Data.DataColumn
            Get
                Return Me.dcAnno_8
            End Get
        End Property

        Public ReadOnly Property Valore_8Column() As Data.DataColumn
            Get
                Return Me.dcValore_8
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property


        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_160Row
            Get
                Return CType(Me.Rows(index), _760_160Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_160DataTable = CType(MyBase.Clone, _760_160DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_160Row() As _760_160Row
            Return CType(Me.NewRow, _760_160Row)
        End Function

        Public Sub Remove_760_160Row(ByVal row As _760_160Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_160Row(ByVal row As _760_160Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Data.DataRowBuilder) As Data.DataRow
            Return New _760_160Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_160Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_160Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_160Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_160Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_160 As _760_160DataTable

        Friend Sub New(ByVal rb As Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_160 = CType(Me.Table, _760_160DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_160.FLAGColumn), dt760_160.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_160.FLAGColumn), Value, dt760_160.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_160.DatVarColumn), dt760_160.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_160.DatVarColumn), Value, dt760_160.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_160.OraVarColumn), dt760_160.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_160.OraVarColumn), Value, dt760_160.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_160.FlagEditColumn), dt760_160.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_160.FlagEditColumn), Value, dt760_160.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_160.ChiavePadreDicColumn), dt760_160.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_160.ChiavePadreDicColumn), Value, dt760_160.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_160.ChiavePadreCustomColumn), dt760_160.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_160.ChiavePadreCustomColumn), Value, dt760_160.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_160.ChiaveCustomColumn), dt760_160.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_160.ChiaveCustomColumn), Value, dt760_160.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_160.ChiaveMovColumn), dt760_160.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_160.ChiaveMovColumn), Value, dt760_160.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Anno_1() As String
            Get
                Return GetFieldString(Me(dt760_160.Anno_1Column), dt760_160.Anno_1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_160.Anno_1Column), Value, dt760_160.Anno_1Column.ColumnName)
            End Set
        End Property

        Public Overloads Property Valore_1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_160.Valore_1Column), dt760_160.Valore_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_160.Valore_1Column), Value, dt760_160.Valore_1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Valore_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_160.Valore_1Column), dt760_160.Valore_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Anno_2() As String
            Get
                Return GetFieldString(Me(dt760_160.Anno_2Column), dt760_160.Anno_2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_160.Anno_2Column), Value, dt760_160.Anno_2Column.ColumnName)
            End Set
        End Property

        Public Overloads Property Valore_2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_160.Valore_2Column), dt760_160.Valore_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_160.Valore_2Column), Value, dt760_160.Valore_2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Valore_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_160.Valore_2Column), dt760_160.Valore_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Anno_3() As String
            Get
                Return GetFieldString(Me(dt760_160.Anno_3Column), dt760_160.Anno_3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_160.Anno_3Column), Value, dt760_160.Anno_3Column.ColumnName)
            End Set
        End Property

        Public Overloads Property Valore_3() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_160.Valore_3Column), dt760_160.Valore_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_160.Valore_3Column), Value, dt760_160.Valore_3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Valore_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_160.Valore_3Column), dt760_160.Valore_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Anno_4() As String
            Get
                Return GetFieldString(Me(dt760_160.Anno_4Column), dt760_160.Anno_4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_160.Anno_4Column), Value, dt760_160.Anno_4Column.ColumnName)
            End Set
        End Property

        Public Overloads Property Valore_4() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_160.Valore_4Column), dt760_160.Valore_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_160.Valore_4Column), Value, dt760_160.Valore_4Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Valore_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_160.Valore_4Column), dt760_160.Valore_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Anno_5() As String
            Get
                Return GetFieldString(Me(dt760_160.Anno_5Column), dt760_160.Anno_5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_160.Anno_5Column), Value, dt760_160.Anno_5Column.ColumnName)
            End Set
        End Property

        Public Overloads Property Valore_5() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_160.Valore_5Column), dt760_160.Valore_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_160.Valore_5Column), Value, dt760_160.Valore_5Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Valore_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_160.Valore_5Column), dt760_160.Valore_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Anno_6() As String
            Get
                Return GetFieldString(Me(dt760_160.Anno_6Column), dt760_160.Anno_6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_160.Anno_6Column), Value, dt760_160.Anno_6Column.ColumnName)
            End Set
        End Property

        Public Overloads Property Valore_6() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_160.Valore_6Column), dt760_160.Valore_6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_160.Valore_6Column), Value, dt760_160.Valore_6Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Valore_6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_160.Valore_6Column), dt760_160.Valore_6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Anno_7() As String
            Get
                Return GetFieldString(Me(dt760_160.Anno_7Column), dt760_160.Anno_7Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_160.Anno_7Column), Value, dt760_160.Anno_7Column.ColumnName)
            End Set
        End Property

        Public Overloads Property Valore_7() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_160.Valore_7Column), dt760_160.Valore_7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_160.Valore_7Column), Value, dt760_160.Valore_7Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Valore_7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_160.Valore_7Column), dt760_160.Valore_7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Anno_8() As String
            Get
                Return GetFieldString(Me(dt760_160.Anno_8Column), dt760_160.Anno_8Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_160.Anno_8Column), Value, dt760_160.Anno_8Column.ColumnName)
            End Set
        End Property

        Public Overloads Property Valore_8() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_160.Valore_8Column), dt760_160.Valore_8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_160.Valore_8Column), Value, dt760_160.Valore_8Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Valore_8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_160.Valore_8Column), dt760_160.Valore_8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_160.Sys_NumArcColumn), dt760_160.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_160.Sys_NumArcColumn), Value, dt760_160.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_160.Sys_IdentityColumn), dt760_160.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_160.Sys_IdentityColumn), Value, dt760_160.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_160.Sys_NumDicColumn), dt760_160.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_160.Sys_NumDicColumn), Value, dt760_160.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
