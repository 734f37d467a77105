<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_297
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt760_297 As _760_297DataTable

#Region "Costruttore & InitClass"

    '-------------------------------------------------------------------------------
    ' Class Constructor 
    '-------------------------------------------------------------------------------
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    '-------------------------------------------------------------------------------
    ' Serialization Constructor 
    '-------------------------------------------------------------------------------
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            If Not (ds.Tables("760_297") Is Nothing) Then Me.Tables.Add(New _760_297DataTable(ds.Tables("760_297")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints


            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    '-------------------------------------------------------------------------------
    ' Initialize Members  
    '-------------------------------------------------------------------------------
    Friend Sub InitVars()
        Me.dt760_297 = CType((Me.Tables("760_297")), _760_297DataTable)

        If Not dt760_297 Is Nothing Then
            dt760_297.InitVars()
        End If

    End Sub

    '-------------------------------------------------------------------------------
    ' Initialize the Class  
    '-------------------------------------------------------------------------------
    Private Sub InitClass()
        Me.DataSetName = "ds760_297"
        Me.EnforceConstraints = True

        Me.dt760_297 = New _760_297DataTable
        Me.Tables.Add(dt760_297)

    End Sub

    Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

    Public Function GetTabellaByType(objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each Tbl As DataTable In Me.Tables
            If Equals(Tbl.GetType(), objtype) Then
                Return DirectCast(Tbl, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    '-------------------------------------------------------------------------------
    ' properties for accessing the DataTables
    '-------------------------------------------------------------------------------
#Region "properties for accessing the DataTables "
    Public ReadOnly Property [_760_297]() As _760_297DataTable
        Get
            Return Me.dt760_297
        End Get
    End Property
#End Region

    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_297 = CType(MyBase.Clone, ds760_297)
        cln.InitVars()
        Return cln
    End Function


#Region "DataTable 760_297"
    <System.Diagnostics.DebuggerStepThrough()> _
            Public Class _760_297DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcS70_CodFis As DataColumn
        Private dcS70_Perd_01 As DataColumn
        Private dcS70_Perd_Per As DataColumn
        Private dcS71_ReddMin As DataColumn
        Private dcS71 As DataColumn
        Private dcS72PerdPrec1 As DataColumn
        Private dcS72PerdPre As DataColumn
        Private dcS72 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_297")
            InitClass()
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
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcS70_CodFis = MyBase.Columns("S70_CodFis")
            Me.dcS70_Perd_01 = MyBase.Columns("S70_Perd_01")
            Me.dcS70_Perd_Per = MyBase.Columns("S70_Perd_Per")
            Me.dcS71_ReddMin = MyBase.Columns("S71_ReddMin")
            Me.dcS71 = MyBase.Columns("S71")
            Me.dcS72PerdPrec1 = MyBase.Columns("S72PerdPrec1")
            Me.dcS72PerdPre = MyBase.Columns("S72PerdPre")
            Me.dcS72 = MyBase.Columns("S72")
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
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)

            Me.dcS70_CodFis = New DataColumn("S70_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS70_CodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcS70_CodFis)

            Me.dcS70_Perd_01 = New DataColumn("S70_Perd_01", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS70_Perd_01)

            Me.dcS70_Perd_Per = New DataColumn("S70_Perd_Per", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS70_Perd_Per)

            Me.dcS71_ReddMin = New DataColumn("S71_ReddMin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS71_ReddMin)

            Me.dcS71 = New DataColumn("S71", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS71)

            Me.dcS72PerdPrec1 = New DataColumn("S72PerdPrec1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS72PerdPrec1)

            Me.dcS72PerdPre = New DataColumn("S72PerdPre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS72PerdPre)

            Me.dcS72 = New DataColumn("S72", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS72)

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

            Me.Constraints.Add(New UniqueConstraint("Uqc760_297", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

        End Sub

#Region "Property Name:FLAG"
        '-------------------------------------------------------------------------------	 
        ' Property "FLAG" -  DBFieldName : FLAG 	 Caption:"" 	 Description:"" 	 ToolTip:"" 
        '-------------------------------------------------------------------------------
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
#End Region

#Region "Property Name:DatVar"
        '-------------------------------------------------------------------------------	 
        ' Property "DatVar" -  Data variazione
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
#End Region

#Region "Property Name:OraVar"
        '-------------------------------------------------------------------------------	 
        ' Property "OraVar" -  Ora variazione
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
#End Region

#Region "Property Name:FlagEdit"
        '-------------------------------------------------------------------------------	 
        ' Property "FlagEdit"
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
#End Region

#Region "Property Name:ChiavePadreDic"
        '-------------------------------------------------------------------------------	 
        ' Property "ChiavePadreDic" -  ChiavePadreDic
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
#End Region

#Region "Property Name:ChiavePadreCustom"
        '-------------------------------------------------------------------------------	 
        ' Property "ChiavePadreCustom" -  ChiavePadreCustom
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
#End Region

#Region "Property Name:ChiaveCustom"
        '-------------------------------------------------------------------------------	 
        ' Property "ChiaveCustom" -  ChiaveCustom
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
#End Region

#Region "Property Name:Calcolo"
        '-------------------------------------------------------------------------------	 
        ' Property "Calcolo" -  Calcolo
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
#End Region

#Region "Property Name:S70_CodFis"
        '-------------------------------------------------------------------------------	 
        ' Property "S70_CodFis" -  S70_CodFis
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property S70_CodFisColumn() As DataColumn
            Get
                Return Me.dcS70_CodFis
            End Get
        End Property
#End Region

#Region "Property Name:S70_Perd_01"
        '-------------------------------------------------------------------------------	 
        ' Property "S70_Perd_01" -  S70_Perd_01
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property S70_Perd_01Column() As DataColumn
            Get
                Return Me.dcS70_Perd_01
            End Get
        End Property
#End Region

#Region "Property Name:S70_Perd_Per"
        '-------------------------------------------------------------------------------	 
        ' Property "S70_Perd_Per" -  S70_Perd_Per
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property S70_Perd_PerColumn() As DataColumn
            Get
                Return Me.dcS70_Perd_Per
            End Get
        End Property
#End Region

#Region "Property Name:S71_ReddMin"
        '-------------------------------------------------------------------------------	 
        ' Property "S71_ReddMin" -  S71_ReddMin
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property S71_ReddMinColumn() As DataColumn
            Get
                Return Me.dcS71_ReddMin
            End Get
        End Property
#End Region

#Region "Property Name:S71"
        '-------------------------------------------------------------------------------	 
        ' Property "S71" -  S71
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property S71Column() As DataColumn
            Get
                Return Me.dcS71
            End Get
        End Property
#End Region

#Region "Property Name:S72PerdPrec1"
        '-------------------------------------------------------------------------------	 
        ' Property "S72PerdPrec1" -  S72PerdPrec1
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property S72PerdPrec1Column() As DataColumn
            Get
                Return Me.dcS72PerdPrec1
            End Get
        End Property
#End Region

#Region "Property Name:S72PerdPre"
        '-------------------------------------------------------------------------------	 
        ' Property "S72PerdPre" -  S72PerdPre
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property S72PerdPreColumn() As DataColumn
            Get
                Return Me.dcS72PerdPre
            End Get
        End Property
#End Region

#Region "Property Name:S72"
        '-------------------------------------------------------------------------------	 
        ' Property "S72" -  S72
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property S72Column() As DataColumn
            Get
                Return Me.dcS72
            End Get
        End Property
#End Region

#Region "Property Name:Sys_NumArc"
        '-------------------------------------------------------------------------------	 
        ' Property "Sys_NumArc" -  Sys_NumArc
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
#End Region

#Region "Property Name:Sys_Identity"
        '-------------------------------------------------------------------------------	 
        ' Property "Sys_Identity" -  Sys_Identity
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
#End Region

#Region "Property Name:Sys_NumDic"
        '-------------------------------------------------------------------------------	 
        ' Property "Sys_NumDic" -  Sys_NumDic
        '-------------------------------------------------------------------------------	 
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
#End Region

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_297Row

            Get
                Return CType(Me.Rows(index), _760_297Row)
            End Get

        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _760_297DataTable = CType(MyBase.Clone, _760_297DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_297Row() As _760_297Row
            Return CType(Me.NewRow, _760_297Row)
        End Function

        Public Sub Remove_760_297Row(ByVal row As _760_297Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_297Row(ByVal row As _760_297Row)
            Me.Rows.Add(row)
        End Sub


        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_297Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_297Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_297Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_297Row)
        End Function

    End Class
#End Region

#Region "DataRow 760_297"

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_297Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_297 As _760_297DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_297 = CType(Me.Table, _760_297DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_297.FLAGColumn), Me.dt760_297.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_297.FLAGColumn), Value, Me.dt760_297.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_297.DatVarColumn), Me.dt760_297.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_297.DatVarColumn), Value, Me.dt760_297.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_297.OraVarColumn), Me.dt760_297.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_297.OraVarColumn), Value, Me.dt760_297.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_297.FlagEditColumn), Me.dt760_297.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_297.FlagEditColumn), Value, Me.dt760_297.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_297.ChiavePadreDicColumn), Me.dt760_297.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_297.ChiavePadreDicColumn), Value, Me.dt760_297.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_297.ChiavePadreCustomColumn), Me.dt760_297.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_297.ChiavePadreCustomColumn), Value, Me.dt760_297.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_297.ChiaveCustomColumn), Me.dt760_297.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_297.ChiaveCustomColumn), Value, Me.dt760_297.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_297.CalcoloColumn), Me.dt760_297.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_297", Value.ToString()))
                Else
                    Me.SetField(Me(Me.dt760_297.CalcoloColumn), Value, Me.dt760_297.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S70_CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_297.S70_CodFisColumn), Me.dt760_297.S70_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_297.S70_CodFisColumn), Value, Me.dt760_297.S70_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property S70_Perd_01() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_297.S70_Perd_01Column), Me.dt760_297.S70_Perd_01Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_297.S70_Perd_01Column), Value, Me.dt760_297.S70_Perd_01Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S70_Perd_01(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_297.S70_Perd_01Column), Me.dt760_297.S70_Perd_01Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property S70_Perd_Per() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_297.S70_Perd_PerColumn), Me.dt760_297.S70_Perd_PerColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_297.S70_Perd_PerColumn), Value, Me.dt760_297.S70_Perd_PerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S70_Perd_Per(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_297.S70_Perd_PerColumn), Me.dt760_297.S70_Perd_PerColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property S71_ReddMin() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_297.S71_ReddMinColumn), Me.dt760_297.S71_ReddMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_297.S71_ReddMinColumn), Value, Me.dt760_297.S71_ReddMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S71_ReddMin(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_297.S71_ReddMinColumn), Me.dt760_297.S71_ReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property S71() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_297.S71Column), Me.dt760_297.S71Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_297.S71Column), Value, Me.dt760_297.S71Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S71(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_297.S71Column), Me.dt760_297.S71Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property S72PerdPrec1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_297.S72PerdPrec1Column), Me.dt760_297.S72PerdPrec1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_297.S72PerdPrec1Column), Value, Me.dt760_297.S72PerdPrec1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S72PerdPrec1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_297.S72PerdPrec1Column), Me.dt760_297.S72PerdPrec1Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property S72PerdPre() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_297.S72PerdPreColumn), Me.dt760_297.S72PerdPreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_297.S72PerdPreColumn), Value, Me.dt760_297.S72PerdPreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S72PerdPre(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_297.S72PerdPreColumn), Me.dt760_297.S72PerdPreColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property S72() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_297.S72Column), Me.dt760_297.S72Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_297.S72Column), Value, Me.dt760_297.S72Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S72(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_297.S72Column), Me.dt760_297.S72Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_297.Sys_NumArcColumn), Me.dt760_297.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_297.Sys_NumArcColumn), Value, Me.dt760_297.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_297.Sys_IdentityColumn), Me.dt760_297.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_297.Sys_IdentityColumn), Value, Me.dt760_297.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_297.Sys_NumDicColumn), Me.dt760_297.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_297.Sys_NumDicColumn), Value, Me.dt760_297.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class
#End Region


End Class
