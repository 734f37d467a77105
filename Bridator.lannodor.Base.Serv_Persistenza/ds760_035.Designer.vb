Option Strict Off
Option Explicit On

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> Public Class ds760_035
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt760_035 As _760_035DataTable

#Region "Costruttori"
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_035") Is Nothing) Then Me.Tables.Add(New _760_035DataTable(ds.Tables("760_035")))
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub
#End Region

    Friend Sub InitVars()
        dt760_035 = CType(Tables("760_035"), _760_035DataTable)
        If Not (dt760_035 Is Nothing) Then
            dt760_035.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        DataSetName = "ds760_035"
        EnforceConstraints = True

        dt760_035 = New _760_035DataTable
        Me.Tables.Add(dt760_035)
    End Sub
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tb As Data.DataTable
        For Each tb In Me.Tables
            If Object.Equals(tb.GetType, objtype) Then
                Return tb
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_035() As _760_035DataTable
        Get
            Return dt760_035
        End Get
    End Property


    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_035 = CType(MyBase.Clone, ds760_035)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_035DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalc_I As DataColumn
        Private dcNumMod As DataColumn
        Private dcData As DataColumn
        Private dcNumAlbo As DataColumn
        Private dcTipoFondo As DataColumn
        Private dcSaldoVersato As DataColumn
        Private dcImpostaCred As DataColumn
        Private dcForzaDati As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_035")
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
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCalc_I = MyBase.Columns("Calc_I")
            Me.dcNumMod = MyBase.Columns("NumMod")
            Me.dcData = MyBase.Columns("Data")
            Me.dcNumAlbo = MyBase.Columns("NumAlbo")
            Me.dcTipoFondo = MyBase.Columns("TipoFondo")
            Me.dcSaldoVersato = MyBase.Columns("SaldoVersato")
            Me.dcImpostaCred = MyBase.Columns("ImpostaCred")
            Me.dcForzaDati = MyBase.Columns("ForzaDati")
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
            Me.dcCalc_I = New DataColumn("Calc_I", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_I)
            Me.dcNumMod = New DataColumn("NumMod", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumMod)
            Me.dcData = New DataColumn("Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcData.MaxLength = 8
            MyBase.Columns.Add(Me.dcData)
            Me.dcNumAlbo = New DataColumn("NumAlbo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumAlbo.MaxLength = 8
            MyBase.Columns.Add(Me.dcNumAlbo)
            Me.dcTipoFondo = New DataColumn("TipoFondo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoFondo.MaxLength = 1
            MyBase.Columns.Add(Me.dcTipoFondo)
            Me.dcSaldoVersato = New DataColumn("SaldoVersato", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSaldoVersato)
            Me.dcImpostaCred = New DataColumn("ImpostaCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpostaCred)
            Me.dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcForzaDati.MaxLength = 1
            MyBase.Columns.Add(Me.dcForzaDati)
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
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_035", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))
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

        Public ReadOnly Property Calc_IColumn() As DataColumn
            Get
                Return Me.dcCalc_I
            End Get
        End Property

        Public ReadOnly Property NumModColumn() As DataColumn
            Get
                Return Me.dcNumMod
            End Get
        End Property

        Public ReadOnly Property DataColumn() As DataColumn
            Get
                Return Me.dcData
            End Get
        End Property

        Public ReadOnly Property NumAlboColumn() As DataColumn
            Get
                Return Me.dcNumAlbo
            End Get
        End Property

        Public ReadOnly Property TipoFondoColumn() As DataColumn
            Get
                Return Me.dcTipoFondo
            End Get
        End Property

        Public ReadOnly Property SaldoVersatoColumn() As DataColumn
            Get
                Return Me.dcSaldoVersato
            End Get
        End Property

        Public ReadOnly Property ImpostaCredColumn() As DataColumn
            Get
                Return Me.dcImpostaCred
            End Get
        End Property

        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return Me.dcForzaDati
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_035Row
            Get
                Return CType(Me.Rows(index), _760_035Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _760_035DataTable = CType(MyBase.Clone, _760_035DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_035Row() As _760_035Row
            Return CType(Me.NewRow, _760_035Row)
        End Function

        Public Sub Remove_760_035Row(ByVal row As _760_035Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_035Row(ByVal row As _760_035Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_035Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_035Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_035Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_035Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_035Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        Private dt760_035 As _760_035DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_035 = CType(Me.Table, _760_035DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(Me.dt760_035.FLAGColumn), dt760_035.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_035.FLAGColumn), Value, dt760_035.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_035.DatVarColumn), dt760_035.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_035.DatVarColumn), Value, dt760_035.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_035.OraVarColumn), dt760_035.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_035.OraVarColumn), Value, dt760_035.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt760_035.FlagEditColumn), dt760_035.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_035.FlagEditColumn), Value, dt760_035.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(Me.dt760_035.ChiavePadreColumn), dt760_035.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_035.ChiavePadreColumn), Value, dt760_035.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_035.ChiaveCustomColumn), dt760_035.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_035.ChiaveCustomColumn), Value, dt760_035.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(Me.dt760_035.ChiaveMovColumn), dt760_035.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_035.ChiaveMovColumn), Value, dt760_035.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_I() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_035.Calc_IColumn), dt760_035.Calc_IColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not ("0|1".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_I della tabella 760_035", Value.ToString))
                    Return
                End If
                Me.SetField(Me(Me.dt760_035.Calc_IColumn), Value, dt760_035.Calc_IColumn.ColumnName)
            End Set
        End Property

        Public Property NumMod() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_035.NumModColumn), dt760_035.NumModColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_035.NumModColumn), Value, dt760_035.NumModColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumMod(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_035.NumModColumn), dt760_035.NumModColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Data() As String
            Get
                Return GetFieldString(Me(Me.dt760_035.DataColumn), dt760_035.DataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_035.DataColumn), Value, dt760_035.DataColumn.ColumnName)
            End Set
        End Property

        Public Property NumAlbo() As String
            Get
                Return GetFieldString(Me(Me.dt760_035.NumAlboColumn), dt760_035.NumAlboColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_035.NumAlboColumn), Value, dt760_035.NumAlboColumn.ColumnName)
            End Set
        End Property

        Public Property TipoFondo() As String
            Get
                Return GetFieldString(Me(Me.dt760_035.TipoFondoColumn), dt760_035.TipoFondoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                If Value IsNot Nothing AndAlso Not (" |A|B|C|D|E|F".Split("|"c).Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoFondo della tabella 760_035", Value.ToString))
                    Return
                End If
                Me.SetField(Me(Me.dt760_035.TipoFondoColumn), Value, dt760_035.TipoFondoColumn.ColumnName)
            End Set
        End Property

        Public Property SaldoVersato() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_035.SaldoVersatoColumn), dt760_035.SaldoVersatoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_035.SaldoVersatoColumn), Value, dt760_035.SaldoVersatoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SaldoVersato(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_035.SaldoVersatoColumn), dt760_035.SaldoVersatoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpostaCred() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_035.ImpostaCredColumn), dt760_035.ImpostaCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_035.ImpostaCredColumn), Value, dt760_035.ImpostaCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpostaCred(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_035.ImpostaCredColumn), dt760_035.ImpostaCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ForzaDati() As String
            Get
                Return GetFieldString(Me(Me.dt760_035.ForzaDatiColumn), dt760_035.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_035.ForzaDatiColumn), Value, dt760_035.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt760_035.Sys_NumArcColumn), dt760_035.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_035.Sys_NumArcColumn), Value, dt760_035.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(Me.dt760_035.Sys_IdentityColumn), dt760_035.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_035.Sys_IdentityColumn), Value, dt760_035.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(Me.dt760_035.Sys_NumDicColumn), dt760_035.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_035.Sys_NumDicColumn), Value, dt760_035.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
