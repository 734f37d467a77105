Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml
Imports System.Runtime.Serialization

<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_234
    Inherits DataSetBase

    Private dt760_234 As _760_234DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        Dim _Schema As String = info.GetValue("XmlSchema", GetType(System.String))
        If _Schema IsNot Nothing Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(_Schema)))

            If ds.Tables("760_234") IsNot Nothing Then
                Me.Tables.Add(New _760_234DataTable(ds.Tables("760_234")))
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

        Me.dt760_234 = CType(Me.Tables.Item("760_234"), _760_234DataTable)
        If Me.dt760_234 IsNot Nothing Then
            Me.dt760_234.InitVars()
        End If

    End Sub

    Private Sub InitClass()

        Me.DataSetName = "ds760_234"
        Me.EnforceConstraints = True

        Me.dt760_234 = New _760_234DataTable()
        Me.Tables.Add(dt760_234)
        
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As DataTable In Me.Tables
            If Object.Equals(dt.GetType(), objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_234() As _760_234DataTable
        Get
            Return Me.dt760_234
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_234 = CType(MyBase.Clone, ds760_234)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_234DataTable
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
        Private dcFisEst As DataColumn
        Private dcCodEst As DataColumn
        Private dcQuota As DataColumn
        Private dcReddRev As DataColumn
        Private dcReddRid As DataColumn
        Private dcCalcIres As DataColumn
        Private dcReddIres As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_234")
            Me.InitClass()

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
            Me.dcFisEst = MyBase.Columns("FisEst")
            Me.dcCodEst = MyBase.Columns("CodEst")
            Me.dcQuota = MyBase.Columns("Quota")
            Me.dcReddRev = MyBase.Columns("ReddRev")
            Me.dcReddRid = MyBase.Columns("ReddRid")
            Me.dcCalcIres = MyBase.Columns("CalcIres")
            Me.dcReddIres = MyBase.Columns("ReddIres")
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
            Me.dcFisEst = New DataColumn("FisEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFisEst.MaxLength = 20
            MyBase.Columns.Add(Me.dcFisEst)
            Me.dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodEst.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodEst)
            Me.dcQuota = New DataColumn("Quota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcQuota)
            Me.dcReddRev = New DataColumn("ReddRev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddRev)
            Me.dcReddRid = New DataColumn("ReddRid", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddRid)
            Me.dcCalcIres = New DataColumn("CalcIres", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcIres)
            Me.dcReddIres = New DataColumn("ReddIres", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddIres)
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
            Me.Constraints.Add(New UniqueConstraint("Uqc760_234", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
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

        Public ReadOnly Property FisEstColumn() As DataColumn
            Get
                Return Me.dcFisEst
            End Get
        End Property

        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return Me.dcCodEst
            End Get
        End Property

        Public ReadOnly Property QuotaColumn() As DataColumn
            Get
                Return Me.dcQuota
            End Get
        End Property

        Public ReadOnly Property ReddRevColumn() As DataColumn
            Get
                Return Me.dcReddRev
            End Get
        End Property

        Public ReadOnly Property ReddRidColumn() As DataColumn
            Get
                Return Me.dcReddRid
            End Get
        End Property

        Public ReadOnly Property CalcIresColumn() As DataColumn
            Get
                Return Me.dcCalcIres
            End Get
        End Property

        Public ReadOnly Property ReddIresColumn() As DataColumn
            Get
                Return Me.dcReddIres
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_234Row
            Get
                Return CType(MyBase.Rows(index), _760_234Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _760_234DataTable = CType(MyBase.Clone(), _760_234DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_234Row() As _760_234Row
            Return CType(MyBase.NewRow(), _760_234Row)
        End Function

        Public Sub Remove_760_234Row(ByVal row As _760_234Row)
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_760_234Row(ByVal row As _760_234Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_234Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_234Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_234Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_234Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_234Row
        Inherits DataRowBase

        Private dt760_234 As _760_234DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_234 = CType(MyBase.Table, _760_234DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_234.FLAGColumn), Me.dt760_234.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_234.FLAGColumn), Value, Me.dt760_234.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_234.DatVarColumn), Me.dt760_234.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_234.DatVarColumn), Value, Me.dt760_234.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_234.OraVarColumn), Me.dt760_234.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_234.OraVarColumn), Value, Me.dt760_234.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_234.FlagEditColumn), Me.dt760_234.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_234.FlagEditColumn), Value, Me.dt760_234.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_234.ChiavePadreDicColumn), Me.dt760_234.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_234.ChiavePadreDicColumn), Value, Me.dt760_234.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_234.ChiavePadreCustomColumn), Me.dt760_234.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_234.ChiavePadreCustomColumn), Value, Me.dt760_234.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_234.ChiaveCustomColumn), Me.dt760_234.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_234.ChiaveCustomColumn), Value, Me.dt760_234.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_234.CodFisColumn), Me.dt760_234.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_234.CodFisColumn), Value, Me.dt760_234.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property FisEst() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_234.FisEstColumn), Me.dt760_234.FisEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_234.FisEstColumn), Value, Me.dt760_234.FisEstColumn.ColumnName)
            End Set
        End Property

        Public Property CodEst() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_234.CodEstColumn), Me.dt760_234.CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_234.CodEstColumn), Value, Me.dt760_234.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property Quota() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_234.QuotaColumn), Me.dt760_234.QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(Me.dt760_234.QuotaColumn), Value, Me.dt760_234.QuotaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Quota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_234.QuotaColumn), Me.dt760_234.QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddRev() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_234.ReddRevColumn), Me.dt760_234.ReddRevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_234.ReddRevColumn), Value, Me.dt760_234.ReddRevColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddRev(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_234.ReddRevColumn), Me.dt760_234.ReddRevColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddRid() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_234.ReddRidColumn), Me.dt760_234.ReddRidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_234.ReddRidColumn), Value, Me.dt760_234.ReddRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddRid(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_234.ReddRidColumn), Me.dt760_234.ReddRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcIres() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_234.CalcIresColumn), Me.dt760_234.CalcIresColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcIres della tabella 760_234", Value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt760_234.CalcIresColumn), Value, Me.dt760_234.CalcIresColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property ReddIres() As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_234.ReddIresColumn), Me.dt760_234.ReddIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_234.ReddIresColumn), Value, Me.dt760_234.ReddIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddIres(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_234.ReddIresColumn), Me.dt760_234.ReddIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_234.Sys_NumArcColumn), Me.dt760_234.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_234.Sys_NumArcColumn), Value, Me.dt760_234.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_234.Sys_IdentityColumn), Me.dt760_234.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(Me.dt760_234.Sys_IdentityColumn), Value, Me.dt760_234.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_234.Sys_NumDicColumn), Me.dt760_234.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(Me.dt760_234.Sys_NumDicColumn), Value, Me.dt760_234.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
