Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_217
    Inherits DataSetBase

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            If Not ds.Tables("760_217") Is Nothing Then Me.Tables.Add(New _760_217DataTable(ds.Tables("760_217")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt760_217 = CType(Me.Tables("760_217"), _760_217DataTable)
        If Not dt760_217 Is Nothing Then dt760_217.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_217"
        Me.EnforceConstraints = True
        dt760_217 = New _760_217DataTable()
        Tables.Add(dt760_217)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim objTable As DataTable
        For Each objTable In Me.Tables
            If objTable.GetType.Equals(objtype) Then
                Return objTable
            End If
        Next
        Return Nothing
    End Function
    Private dt760_217 As _760_217DataTable
    Public ReadOnly Property _760_217() As _760_217DataTable
        Get
            Return dt760_217
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim ds As ds760_217 = MyBase.Clone()
        ds.InitVars()
        Return ds
    End Function

    ''' <summary>
    ''' Represents the strongly named DataTable class.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_217DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcD_Impon1_Ini As DataColumn
        Private dcD_Impon1_Fin As DataColumn
        Private dcD_Impon2_Ini As DataColumn
        Private dcD_Impon2_Fin As DataColumn
        Private dcD_Impon3_Ini As DataColumn
        Private dcD_Impon3_Fin As DataColumn
        Private dcD_Impon4_Ini As DataColumn
        Private dcD_Impon4_Fin As DataColumn
        Private dcE_LimReg01 As DataColumn
        Private dcE_LimReg02 As DataColumn
        Private dcE_LimReg03 As DataColumn
        Private dcE_LimReg04 As DataColumn
        Private dcE_LimReg05 As DataColumn
        Private dcE_LimReg06 As DataColumn
        Private dcE_LimReg07 As DataColumn
        Private dcE_LimReg08 As DataColumn
        Private dcE_LimReg09 As DataColumn
        Private dcE_LimReg10 As DataColumn
        Private dcE_LimReg11 As DataColumn
        Private dcE_LimReg12 As DataColumn
        Private dcE_LimReg13 As DataColumn
        Private dcE_LimReg14 As DataColumn
        Private dcE_LimReg15 As DataColumn
        Private dcE_LimReg16 As DataColumn
        Private dcE_LimReg17 As DataColumn
        Private dcE_LimReg18 As DataColumn
        Private dcE_LimReg19 As DataColumn
        Private dcE_LimReg20 As DataColumn
        Private dcE_LimReg21 As DataColumn
        Private dcE_DedLavDip As DataColumn
        Private dcFiller01 As DataColumn
        Private dcE_LimComPos As DataColumn
        Private dcFiller02 As DataColumn
        Private dcFiller04 As DataColumn
        Private dcFiller05 As DataColumn
        Private dcD_Deduz1_New As DataColumn
        Private dcD_Deduz2_New As DataColumn
        Private dcD_Deduz3_New As DataColumn
        Private dcD_Deduz4_New As DataColumn
        Private dcFiller06 As DataColumn
        Private dcFiller07 As DataColumn
        Private dcFiller03 As DataColumn
        Private dcSys_Identity As DataColumn

        Friend Sub New()
            MyBase.New("760_217")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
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
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcD_Impon1_Ini = MyBase.Columns("D_Impon1_Ini")
            dcD_Impon1_Fin = MyBase.Columns("D_Impon1_Fin")
            dcD_Impon2_Ini = MyBase.Columns("D_Impon2_Ini")
            dcD_Impon2_Fin = MyBase.Columns("D_Impon2_Fin")
            dcD_Impon3_Ini = MyBase.Columns("D_Impon3_Ini")
            dcD_Impon3_Fin = MyBase.Columns("D_Impon3_Fin")
            dcD_Impon4_Ini = MyBase.Columns("D_Impon4_Ini")
            dcD_Impon4_Fin = MyBase.Columns("D_Impon4_Fin")
            dcE_LimReg01 = MyBase.Columns("E_LimReg01")
            dcE_LimReg02 = MyBase.Columns("E_LimReg02")
            dcE_LimReg03 = MyBase.Columns("E_LimReg03")
            dcE_LimReg04 = MyBase.Columns("E_LimReg04")
            dcE_LimReg05 = MyBase.Columns("E_LimReg05")
            dcE_LimReg06 = MyBase.Columns("E_LimReg06")
            dcE_LimReg07 = MyBase.Columns("E_LimReg07")
            dcE_LimReg08 = MyBase.Columns("E_LimReg08")
            dcE_LimReg09 = MyBase.Columns("E_LimReg09")
            dcE_LimReg10 = MyBase.Columns("E_LimReg10")
            dcE_LimReg11 = MyBase.Columns("E_LimReg11")
            dcE_LimReg12 = MyBase.Columns("E_LimReg12")
            dcE_LimReg13 = MyBase.Columns("E_LimReg13")
            dcE_LimReg14 = MyBase.Columns("E_LimReg14")
            dcE_LimReg15 = MyBase.Columns("E_LimReg15")
            dcE_LimReg16 = MyBase.Columns("E_LimReg16")
            dcE_LimReg17 = MyBase.Columns("E_LimReg17")
            dcE_LimReg18 = MyBase.Columns("E_LimReg18")
            dcE_LimReg19 = MyBase.Columns("E_LimReg19")
            dcE_LimReg20 = MyBase.Columns("E_LimReg20")
            dcE_LimReg21 = MyBase.Columns("E_LimReg21")
            dcE_DedLavDip = MyBase.Columns("E_DedLavDip")
            dcFiller01 = MyBase.Columns("Filler01")
            dcE_LimComPos = MyBase.Columns("E_LimComPos")
            dcFiller02 = MyBase.Columns("Filler02")
            dcFiller04 = MyBase.Columns("Filler04")
            dcFiller05 = MyBase.Columns("Filler05")
            dcD_Deduz1_New = MyBase.Columns("D_Deduz1_New")
            dcD_Deduz2_New = MyBase.Columns("D_Deduz2_New")
            dcD_Deduz3_New = MyBase.Columns("D_Deduz3_New")
            dcD_Deduz4_New = MyBase.Columns("D_Deduz4_New")
            dcFiller06 = MyBase.Columns("Filler06")
            dcFiller07 = MyBase.Columns("Filler07")
            dcFiller03 = MyBase.Columns("Filler03")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
            dcChiavePadre.MaxLength = 3
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcD_Impon1_Ini = New DataColumn("D_Impon1_Ini", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcD_Impon1_Ini)
            dcD_Impon1_Fin = New DataColumn("D_Impon1_Fin", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcD_Impon1_Fin)
            dcD_Impon2_Ini = New DataColumn("D_Impon2_Ini", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcD_Impon2_Ini)
            dcD_Impon2_Fin = New DataColumn("D_Impon2_Fin", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcD_Impon2_Fin)
            dcD_Impon3_Ini = New DataColumn("D_Impon3_Ini", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcD_Impon3_Ini)
            dcD_Impon3_Fin = New DataColumn("D_Impon3_Fin", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcD_Impon3_Fin)
            dcD_Impon4_Ini = New DataColumn("D_Impon4_Ini", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcD_Impon4_Ini)
            dcD_Impon4_Fin = New DataColumn("D_Impon4_Fin", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcD_Impon4_Fin)
            dcE_LimReg01 = New DataColumn("E_LimReg01", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg01)
            dcE_LimReg02 = New DataColumn("E_LimReg02", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg02)
            dcE_LimReg03 = New DataColumn("E_LimReg03", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg03)
            dcE_LimReg04 = New DataColumn("E_LimReg04", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg04)
            dcE_LimReg05 = New DataColumn("E_LimReg05", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg05)
            dcE_LimReg06 = New DataColumn("E_LimReg06", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg06)
            dcE_LimReg07 = New DataColumn("E_LimReg07", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg07)
            dcE_LimReg08 = New DataColumn("E_LimReg08", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg08)
            dcE_LimReg09 = New DataColumn("E_LimReg09", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg09)
            dcE_LimReg10 = New DataColumn("E_LimReg10", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg10)
            dcE_LimReg11 = New DataColumn("E_LimReg11", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg11)
            dcE_LimReg12 = New DataColumn("E_LimReg12", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg12)
            dcE_LimReg13 = New DataColumn("E_LimReg13", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg13)
            dcE_LimReg14 = New DataColumn("E_LimReg14", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg14)
            dcE_LimReg15 = New DataColumn("E_LimReg15", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg15)
            dcE_LimReg16 = New DataColumn("E_LimReg16", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg16)
            dcE_LimReg17 = New DataColumn("E_LimReg17", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg17)
            dcE_LimReg18 = New DataColumn("E_LimReg18", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg18)
            dcE_LimReg19 = New DataColumn("E_LimReg19", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg19)
            dcE_LimReg20 = New DataColumn("E_LimReg20", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg20)
            dcE_LimReg21 = New DataColumn("E_LimReg21", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimReg21)
            dcE_DedLavDip = New DataColumn("E_DedLavDip", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_DedLavDip)
            dcFiller01 = New DataColumn("Filler01", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcFiller01)
            dcE_LimComPos = New DataColumn("E_LimComPos", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcE_LimComPos)
            dcFiller02 = New DataColumn("Filler02", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcFiller02)
            dcFiller04 = New DataColumn("Filler04", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcFiller04)
            dcFiller05 = New DataColumn("Filler05", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcFiller05)
            dcD_Deduz1_New = New DataColumn("D_Deduz1_New", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcD_Deduz1_New)
            dcD_Deduz2_New = New DataColumn("D_Deduz2_New", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcD_Deduz2_New)
            dcD_Deduz3_New = New DataColumn("D_Deduz3_New", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcD_Deduz3_New)
            dcD_Deduz4_New = New DataColumn("D_Deduz4_New", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcD_Deduz4_New)
            dcFiller06 = New DataColumn("Filler06", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcFiller06)
            dcFiller07 = New DataColumn("Filler07", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcFiller07)
            dcFiller03 = New DataColumn("Filler03", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcFiller03)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            Me.Constraints.Add(New UniqueConstraint("Uqc760_217", New DataColumn() {dcChiavePadre}, True))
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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property D_Impon1_IniColumn() As DataColumn
            Get
                Return dcD_Impon1_Ini
            End Get
        End Property

        Public ReadOnly Property D_Impon1_FinColumn() As DataColumn
            Get
                Return dcD_Impon1_Fin
            End Get
        End Property

        Public ReadOnly Property D_Impon2_IniColumn() As DataColumn
            Get
                Return dcD_Impon2_Ini
            End Get
        End Property

        Public ReadOnly Property D_Impon2_FinColumn() As DataColumn
            Get
                Return dcD_Impon2_Fin
            End Get
        End Property

        Public ReadOnly Property D_Impon3_IniColumn() As DataColumn
            Get
                Return dcD_Impon3_Ini
            End Get
        End Property

        Public ReadOnly Property D_Impon3_FinColumn() As DataColumn
            Get
                Return dcD_Impon3_Fin
            End Get
        End Property

        Public ReadOnly Property D_Impon4_IniColumn() As DataColumn
            Get
                Return dcD_Impon4_Ini
            End Get
        End Property

        Public ReadOnly Property D_Impon4_FinColumn() As DataColumn
            Get
                Return dcD_Impon4_Fin
            End Get
        End Property

        Public ReadOnly Property E_LimReg01Column() As DataColumn
            Get
                Return dcE_LimReg01
            End Get
        End Property

        Public ReadOnly Property E_LimReg02Column() As DataColumn
            Get
                Return dcE_LimReg02
            End Get
        End Property

        Public ReadOnly Property E_LimReg03Column() As DataColumn
            Get
                Return dcE_LimReg03
            End Get
        End Property

        Public ReadOnly Property E_LimReg04Column() As DataColumn
            Get
                Return dcE_LimReg04
            End Get
        End Property

        Public ReadOnly Property E_LimReg05Column() As DataColumn
            Get
                Return dcE_LimReg05
            End Get
        End Property

        Public ReadOnly Property E_LimReg06Column() As DataColumn
            Get
                Return dcE_LimReg06
            End Get
        End Property

        Public ReadOnly Property E_LimReg07Column() As DataColumn
            Get
                Return dcE_LimReg07
            End Get
        End Property

        Public ReadOnly Property E_LimReg08Column() As DataColumn
            Get
                Return dcE_LimReg08
            End Get
        End Property

        Public ReadOnly Property E_LimReg09Column() As DataColumn
            Get
                Return dcE_LimReg09
            End Get
        End Property

        Public ReadOnly Property E_LimReg10Column() As DataColumn
            Get
                Return dcE_LimReg10
            End Get
        End Property

        Public ReadOnly Property E_LimReg11Column() As DataColumn
            Get
                Return dcE_LimReg11
            End Get
        End Property

        Public ReadOnly Property E_LimReg12Column() As DataColumn
            Get
                Return dcE_LimReg12
            End Get
        End Property

        Public ReadOnly Property E_LimReg13Column() As DataColumn
            Get
                Return dcE_LimReg13
            End Get
        End Property

        Public ReadOnly Property E_LimReg14Column() As DataColumn
            Get
                Return dcE_LimReg14
            End Get
        End Property

        Public ReadOnly Property E_LimReg15Column() As DataColumn
            Get
                Return dcE_LimReg15
            End Get
        End Property

        Public ReadOnly Property E_LimReg16Column() As DataColumn
            Get
                Return dcE_LimReg16
            End Get
        End Property

        Public ReadOnly Property E_LimReg17Column() As DataColumn
            Get
                Return dcE_LimReg17
            End Get
        End Property

        Public ReadOnly Property E_LimReg18Column() As DataColumn
            Get
                Return dcE_LimReg18
            End Get
        End Property

        Public ReadOnly Property E_LimReg19Column() As DataColumn
            Get
                Return dcE_LimReg19
            End Get
        End Property

        Public ReadOnly Property E_LimReg20Column() As DataColumn
            Get
                Return dcE_LimReg20
            End Get
        End Property

        Public ReadOnly Property E_LimReg21Column() As DataColumn
            Get
                Return dcE_LimReg21
            End Get
        End Property

        Public ReadOnly Property E_DedLavDipColumn() As DataColumn
            Get
                Return dcE_DedLavDip
            End Get
        End Property

        Public ReadOnly Property Filler01Column() As DataColumn
            Get
                Return dcFiller01
            End Get
        End Property

        Public ReadOnly Property E_LimComPosColumn() As DataColumn
            Get
                Return dcE_LimComPos
            End Get
        End Property

        Public ReadOnly Property Filler02Column() As DataColumn
            Get
                Return dcFiller02
            End Get
        End Property

        Public ReadOnly Property Filler04Column() As DataColumn
            Get
                Return dcFiller04
            End Get
        End Property

        Public ReadOnly Property Filler05Column() As DataColumn
            Get
                Return dcFiller05
            End Get
        End Property

        Public ReadOnly Property D_Deduz1_NewColumn() As DataColumn
            Get
                Return dcD_Deduz1_New
            End Get
        End Property

        Public ReadOnly Property D_Deduz2_NewColumn() As DataColumn
            Get
                Return dcD_Deduz2_New
            End Get
        End Property

        Public ReadOnly Property D_Deduz3_NewColumn() As DataColumn
            Get
                Return dcD_Deduz3_New
            End Get
        End Property

        Public ReadOnly Property D_Deduz4_NewColumn() As DataColumn
            Get
                Return dcD_Deduz4_New
            End Get
        End Property

        Public ReadOnly Property Filler06Column() As DataColumn
            Get
                Return dcFiller06
            End Get
        End Property

        Public ReadOnly Property Filler07Column() As DataColumn
            Get
                Return dcFiller07
            End Get
        End Property

        Public ReadOnly Property Filler03Column() As DataColumn
            Get
                Return dcFiller03
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_217Row
            Get
                Return CType(Me.Rows(index), _760_217Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim dt As _760_217DataTable = MyBase.Clone
            dt.InitVars()
            Return dt
        End Function

        Public Function New_760_217Row() As _760_217Row
            Return CType(Me.NewRow, _760_217Row)
        End Function

        Public Sub Remove_760_217Row(ByVal row As _760_217Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_217Row(ByVal row As _760_217Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_217Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_217Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String) As _760_217Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre}), _760_217Row)
        End Function
    End Class

    ''' <summary>
    ''' Represents strongly named DataRow class.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_217Row
        Inherits DataRowBase

        Private dt760_217 As _760_217DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_217 = CType(Me.Table, _760_217DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_217.FLAGColumn), dt760_217.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_217.FLAGColumn), Value, dt760_217.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_217.DatVarColumn), dt760_217.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_217.DatVarColumn), Value, dt760_217.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_217.OraVarColumn), dt760_217.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_217.OraVarColumn), Value, dt760_217.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_217.FlagEditColumn), dt760_217.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_217.FlagEditColumn), Value, dt760_217.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_217.ChiavePadreColumn), dt760_217.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_217.ChiavePadreColumn), Value, dt760_217.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property D_Impon1_Ini() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Impon1_IniColumn), dt760_217.D_Impon1_IniColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.D_Impon1_IniColumn), Value, dt760_217.D_Impon1_IniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_Impon1_Ini(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Impon1_IniColumn), dt760_217.D_Impon1_IniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_Impon1_Fin() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Impon1_FinColumn), dt760_217.D_Impon1_FinColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.D_Impon1_FinColumn), Value, dt760_217.D_Impon1_FinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_Impon1_Fin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Impon1_FinColumn), dt760_217.D_Impon1_FinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_Impon2_Ini() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Impon2_IniColumn), dt760_217.D_Impon2_IniColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.D_Impon2_IniColumn), Value, dt760_217.D_Impon2_IniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_Impon2_Ini(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Impon2_IniColumn), dt760_217.D_Impon2_IniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_Impon2_Fin() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Impon2_FinColumn), dt760_217.D_Impon2_FinColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.D_Impon2_FinColumn), Value, dt760_217.D_Impon2_FinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_Impon2_Fin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Impon2_FinColumn), dt760_217.D_Impon2_FinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_Impon3_Ini() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Impon3_IniColumn), dt760_217.D_Impon3_IniColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.D_Impon3_IniColumn), Value, dt760_217.D_Impon3_IniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_Impon3_Ini(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Impon3_IniColumn), dt760_217.D_Impon3_IniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_Impon3_Fin() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Impon3_FinColumn), dt760_217.D_Impon3_FinColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.D_Impon3_FinColumn), Value, dt760_217.D_Impon3_FinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_Impon3_Fin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Impon3_FinColumn), dt760_217.D_Impon3_FinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_Impon4_Ini() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Impon4_IniColumn), dt760_217.D_Impon4_IniColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.D_Impon4_IniColumn), Value, dt760_217.D_Impon4_IniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_Impon4_Ini(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Impon4_IniColumn), dt760_217.D_Impon4_IniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_Impon4_Fin() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Impon4_FinColumn), dt760_217.D_Impon4_FinColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.D_Impon4_FinColumn), Value, dt760_217.D_Impon4_FinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_Impon4_Fin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Impon4_FinColumn), dt760_217.D_Impon4_FinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg01() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg01Column), dt760_217.E_LimReg01Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg01Column), Value, dt760_217.E_LimReg01Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg01(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg01Column), dt760_217.E_LimReg01Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg02() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg02Column), dt760_217.E_LimReg02Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg02Column), Value, dt760_217.E_LimReg02Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg02(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg02Column), dt760_217.E_LimReg02Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg03() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg03Column), dt760_217.E_LimReg03Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg03Column), Value, dt760_217.E_LimReg03Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg03(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg03Column), dt760_217.E_LimReg03Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg04() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg04Column), dt760_217.E_LimReg04Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg04Column), Value, dt760_217.E_LimReg04Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg04(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg04Column), dt760_217.E_LimReg04Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg05() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg05Column), dt760_217.E_LimReg05Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg05Column), Value, dt760_217.E_LimReg05Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg05(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg05Column), dt760_217.E_LimReg05Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg06() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg06Column), dt760_217.E_LimReg06Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg06Column), Value, dt760_217.E_LimReg06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg06Column), dt760_217.E_LimReg06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg07() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg07Column), dt760_217.E_LimReg07Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg07Column), Value, dt760_217.E_LimReg07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg07Column), dt760_217.E_LimReg07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg08() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg08Column), dt760_217.E_LimReg08Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg08Column), Value, dt760_217.E_LimReg08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg08(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg08Column), dt760_217.E_LimReg08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg09() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg09Column), dt760_217.E_LimReg09Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg09Column), Value, dt760_217.E_LimReg09Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg09(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg09Column), dt760_217.E_LimReg09Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg10() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg10Column), dt760_217.E_LimReg10Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg10Column), Value, dt760_217.E_LimReg10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg10Column), dt760_217.E_LimReg10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg11() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg11Column), dt760_217.E_LimReg11Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg11Column), Value, dt760_217.E_LimReg11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg11Column), dt760_217.E_LimReg11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg12() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg12Column), dt760_217.E_LimReg12Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg12Column), Value, dt760_217.E_LimReg12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg12(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg12Column), dt760_217.E_LimReg12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg13() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg13Column), dt760_217.E_LimReg13Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg13Column), Value, dt760_217.E_LimReg13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg13(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg13Column), dt760_217.E_LimReg13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg14() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg14Column), dt760_217.E_LimReg14Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg14Column), Value, dt760_217.E_LimReg14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg14Column), dt760_217.E_LimReg14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg15() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg15Column), dt760_217.E_LimReg15Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg15Column), Value, dt760_217.E_LimReg15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg15(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg15Column), dt760_217.E_LimReg15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg16() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg16Column), dt760_217.E_LimReg16Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg16Column), Value, dt760_217.E_LimReg16Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg16(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg16Column), dt760_217.E_LimReg16Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg17() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg17Column), dt760_217.E_LimReg17Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg17Column), Value, dt760_217.E_LimReg17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg17(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg17Column), dt760_217.E_LimReg17Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg18() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg18Column), dt760_217.E_LimReg18Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg18Column), Value, dt760_217.E_LimReg18Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg18(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg18Column), dt760_217.E_LimReg18Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg19() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg19Column), dt760_217.E_LimReg19Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg19Column), Value, dt760_217.E_LimReg19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg19(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg19Column), dt760_217.E_LimReg19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg20() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg20Column), dt760_217.E_LimReg20Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg20Column), Value, dt760_217.E_LimReg20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg20Column), dt760_217.E_LimReg20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimReg21() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg21Column), dt760_217.E_LimReg21Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimReg21Column), Value, dt760_217.E_LimReg21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimReg21(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimReg21Column), dt760_217.E_LimReg21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_DedLavDip() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_DedLavDipColumn), dt760_217.E_DedLavDipColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_DedLavDipColumn), Value, dt760_217.E_DedLavDipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_DedLavDip(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_DedLavDipColumn), dt760_217.E_DedLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Filler01() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.Filler01Column), dt760_217.Filler01Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.Filler01Column), Value, dt760_217.Filler01Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Filler01(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.Filler01Column), dt760_217.Filler01Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E_LimComPos() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimComPosColumn), dt760_217.E_LimComPosColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.E_LimComPosColumn), Value, dt760_217.E_LimComPosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E_LimComPos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.E_LimComPosColumn), dt760_217.E_LimComPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Filler02() As Long
            Get
                Return GetFieldLong(Me(dt760_217.Filler02Column), dt760_217.Filler02Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_217.Filler02Column), Value, dt760_217.Filler02Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Filler02(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldLong(Me(dt760_217.Filler02Column), dt760_217.Filler02Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Filler04() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.Filler04Column), dt760_217.Filler04Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.Filler04Column), Value, dt760_217.Filler04Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Filler04(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.Filler04Column), dt760_217.Filler04Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Filler05() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.Filler05Column), dt760_217.Filler05Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.Filler05Column), Value, dt760_217.Filler05Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Filler05(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.Filler05Column), dt760_217.Filler05Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_Deduz1_New() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Deduz1_NewColumn), dt760_217.D_Deduz1_NewColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.D_Deduz1_NewColumn), Value, dt760_217.D_Deduz1_NewColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_Deduz1_New(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Deduz1_NewColumn), dt760_217.D_Deduz1_NewColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_Deduz2_New() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Deduz2_NewColumn), dt760_217.D_Deduz2_NewColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.D_Deduz2_NewColumn), Value, dt760_217.D_Deduz2_NewColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_Deduz2_New(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Deduz2_NewColumn), dt760_217.D_Deduz2_NewColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_Deduz3_New() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Deduz3_NewColumn), dt760_217.D_Deduz3_NewColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.D_Deduz3_NewColumn), Value, dt760_217.D_Deduz3_NewColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_Deduz3_New(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Deduz3_NewColumn), dt760_217.D_Deduz3_NewColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D_Deduz4_New() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Deduz4_NewColumn), dt760_217.D_Deduz4_NewColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.D_Deduz4_NewColumn), Value, dt760_217.D_Deduz4_NewColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D_Deduz4_New(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.D_Deduz4_NewColumn), dt760_217.D_Deduz4_NewColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Filler06() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.Filler06Column), dt760_217.Filler06Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.Filler06Column), Value, dt760_217.Filler06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Filler06(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.Filler06Column), dt760_217.Filler06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Filler07() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.Filler07Column), dt760_217.Filler07Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.Filler07Column), Value, dt760_217.Filler07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Filler07(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.Filler07Column), dt760_217.Filler07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Filler03() As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.Filler03Column), dt760_217.Filler03Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_217.Filler03Column), Value, dt760_217.Filler03Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Filler03(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_217.Filler03Column), dt760_217.Filler03Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_217.Sys_IdentityColumn), dt760_217.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_217.Sys_IdentityColumn), Value, dt760_217.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
    End Class


End Class
