Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_038
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt760_038 As _760_038DataTable

    '''<summary>
    '''Default constructor
    '''</summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    '''<summary>
    '''Constructor to initialize the Dataset with the schema
    '''</summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_038") Is Nothing) Then Tables.Add(New _760_038DataTable(ds.Tables("760_038")))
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
        dt760_038 = CType(Tables("760_038"), _760_038DataTable)
        If Not (dt760_038 Is Nothing) Then dt760_038.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_038"
        Me.EnforceConstraints = True

        dt760_038 = New _760_038DataTable()
        Tables.Add(dt760_038)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As DataTable In Tables
            If Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_038() As _760_038DataTable
        Get
            Return dt760_038
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_038 = CType(MyBase.Clone(), ds760_038)
        cln.InitVars()
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_038DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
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
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_038")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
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
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCalc_I = MyBase.Columns("Calc_I")
            dcNumMod = MyBase.Columns("NumMod")
            dcData = MyBase.Columns("Data")
            dcNumAlbo = MyBase.Columns("NumAlbo")
            dcTipoFondo = MyBase.Columns("TipoFondo")
            dcSaldoVersato = MyBase.Columns("SaldoVersato")
            dcImpostaCred = MyBase.Columns("ImpostaCred")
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

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            dcCalc_I = New DataColumn("Calc_I", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_I)

            dcNumMod = New DataColumn("NumMod", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumMod)

            dcData = New DataColumn("Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcData.MaxLength = 8
            MyBase.Columns.Add(dcData)

            dcNumAlbo = New DataColumn("NumAlbo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumAlbo.MaxLength = 8
            MyBase.Columns.Add(dcNumAlbo)

            dcTipoFondo = New DataColumn("TipoFondo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTipoFondo.MaxLength = 1
            MyBase.Columns.Add(dcTipoFondo)

            dcSaldoVersato = New DataColumn("SaldoVersato", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSaldoVersato)

            dcImpostaCred = New DataColumn("ImpostaCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpostaCred)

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


            Me.Constraints.Add(New UniqueConstraint("Uqc760_038", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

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

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property Calc_IColumn() As DataColumn
            Get
                Return dcCalc_I
            End Get
        End Property

        Public ReadOnly Property NumModColumn() As DataColumn
            Get
                Return dcNumMod
            End Get
        End Property

        Public ReadOnly Property DataColumn() As DataColumn
            Get
                Return dcData
            End Get
        End Property

        Public ReadOnly Property NumAlboColumn() As DataColumn
            Get
                Return dcNumAlbo
            End Get
        End Property

        Public ReadOnly Property TipoFondoColumn() As DataColumn
            Get
                Return dcTipoFondo
            End Get
        End Property

        Public ReadOnly Property SaldoVersatoColumn() As DataColumn
            Get
                Return dcSaldoVersato
            End Get
        End Property

        Public ReadOnly Property ImpostaCredColumn() As DataColumn
            Get
                Return dcImpostaCred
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_038Row
            Get
                Return CType(Rows(index), _760_038Row)
            End Get
        End Property
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_038DataTable = CType(MyBase.Clone(), _760_038DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_038Row() As _760_038Row
            Return CType(Me.NewRow(), _760_038Row)
        End Function

        Public Sub Remove_760_038Row(ByVal row As _760_038Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_038Row(ByVal row As _760_038Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_038Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_038Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _760_038Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_038Row)
        End Function
    End Class

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_038Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_038 As _760_038DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_038 = CType(Me.Table, _760_038DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_038.FLAGColumn), dt760_038.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_038.FLAGColumn), value, dt760_038.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_038.DatVarColumn), dt760_038.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_038.DatVarColumn), value, dt760_038.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_038.OraVarColumn), dt760_038.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_038.OraVarColumn), value, dt760_038.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_038.FlagEditColumn), dt760_038.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_038.FlagEditColumn), value, dt760_038.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_038.ChiavePadreColumn), dt760_038.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_038.ChiavePadreColumn), value, dt760_038.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_038.ChiaveCustomColumn), dt760_038.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_038.ChiaveCustomColumn), value, dt760_038.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_038.ChiaveMovColumn), dt760_038.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_038.ChiaveMovColumn), value, dt760_038.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_I() As Short
            Get
                Return GetFieldShort(Me(dt760_038.Calc_IColumn), dt760_038.Calc_IColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_I della tabella 760_038", value.ToString))
                Else
                    SetField(Me(dt760_038.Calc_IColumn), value, dt760_038.Calc_IColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property NumMod() As Long
            Get
                Return GetFieldlong(Me(dt760_038.NumModColumn), dt760_038.NumModColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_038.NumModColumn), value, dt760_038.NumModColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NumMod(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_038.NumModColumn), dt760_038.NumModColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Data() As String
            Get
                Return GetFieldString(Me(dt760_038.DataColumn), dt760_038.DataColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_038.DataColumn), value, dt760_038.DataColumn.ColumnName)
            End Set
        End Property

        Public Property NumAlbo() As String
            Get
                Return GetFieldString(Me(dt760_038.NumAlboColumn), dt760_038.NumAlboColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_038.NumAlboColumn), value, dt760_038.NumAlboColumn.ColumnName)
            End Set
        End Property

        Public Property TipoFondo() As String
            Get
                Return GetFieldString(Me(dt760_038.TipoFondoColumn), dt760_038.TipoFondoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                If value IsNot Nothing AndAlso Not " |A|B|C|D|E|F".Split("|"c).Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoFondo della tabella 760_038", value.ToString))
                Else
                    SetField(Me(dt760_038.TipoFondoColumn), value, dt760_038.TipoFondoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property SaldoVersato() As Long
            Get
                Return GetFieldlong(Me(dt760_038.SaldoVersatoColumn), dt760_038.SaldoVersatoColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_038.SaldoVersatoColumn), value, dt760_038.SaldoVersatoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SaldoVersato(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_038.SaldoVersatoColumn), dt760_038.SaldoVersatoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpostaCred() As Long
            Get
                Return GetFieldlong(Me(dt760_038.ImpostaCredColumn), dt760_038.ImpostaCredColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_038.ImpostaCredColumn), value, dt760_038.ImpostaCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpostaCred(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_038.ImpostaCredColumn), dt760_038.ImpostaCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_038.Sys_NumArcColumn), dt760_038.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_038.Sys_NumArcColumn), value, dt760_038.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_038.Sys_IdentityColumn), dt760_038.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt760_038.Sys_IdentityColumn), value, dt760_038.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_038.Sys_NumDicColumn), dt760_038.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt760_038.Sys_NumDicColumn), value, dt760_038.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class


End Class
