Option Strict Off
Option Explicit On
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

<
Serializable(),
DebuggerStepThrough()
> _
Public Class ds760_163

    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt760_163 as _760_163DataTable

#region " Costruttore "

    Sub New()
        InitClass()
    End Sub

#End Region

#Region "Serializzazione"
    Protected Sub New(info As SerializationInfo, _
                      context As StreamingContext)
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New IO.StringReader(strSchema)))
            If Not ds.Tables("760_163") Is Nothing Then
                Tables.Add(New _760_163DataTable(ds.Tables("760_163")))
            End If
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub
#End Region

    Friend Overloads Sub InitVars()
        dt760_163 = CType(Tables("760_163"), _760_163DataTable)
        If Not dt760_163 Is Nothing Then
            dt760_163.InitVars()
        End If
    End Sub

    Private Shadows Sub InitClass()
        DataSetName = "ds760_163"
        EnforceConstraints = True
        dt760_163 = New _760_163DataTable
        Me.Tables.Add(dt760_163)
    End Sub

    Protected Overrides  Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides  Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tab As DataTable

        For Each tab In Tables
            If Object.Equals(tab.GetType, objtype) Then
                Return tab
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_163() As _760_163DataTable
        Get
            Return dt760_163
        End Get
    End Property

    Public Overrides  Function Clone() As DataSet
        Dim cln As ds760_163 = CType(MyBase.Clone, ds760_163)
            cln.InitVars()
            Return cln
    End Function

    <
    DebuggerStepThrough()
    > Public Class _760_163DataTable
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
        Private dcS91CodFis As DataColumn
        Private dcS91_RH As DataColumn
        Private dcS91_Per1 As DataColumn
        Private dcS91_PerCorr As DataColumn
        Private dcS92c1 As DataColumn
        Private dcS92c2 As DataColumn
        Private dcS93PerdPreAnnoPrec As DataColumn
        Private dcS93PerdPre As DataColumn
        Private dcS93 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_163")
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
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcS91CodFis = MyBase.Columns("S91CodFis")
            Me.dcS91_RH = MyBase.Columns("S91_RH")
            Me.dcS91_Per1 = MyBase.Columns("S91_Per1")
            Me.dcS91_PerCorr = MyBase.Columns("S91_PerCorr")
            Me.dcS92c1 = MyBase.Columns("S92c1")
            Me.dcS92c2 = MyBase.Columns("S92c2")
            Me.dcS93PerdPreAnnoPrec = MyBase.Columns("S93PerdPreAnnoPrec")
            Me.dcS93PerdPre = MyBase.Columns("S93PerdPre")
            Me.dcS93 = MyBase.Columns("S93")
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
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcS91CodFis = New DataColumn("S91CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS91CodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcS91CodFis)
            Me.dcS91_RH = New DataColumn("S91_RH", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcS91_RH.MaxLength = 1
            MyBase.Columns.Add(Me.dcS91_RH)
            Me.dcS91_Per1 = New DataColumn("S91_Per1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS91_Per1)
            Me.dcS91_PerCorr = New DataColumn("S91_PerCorr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS91_PerCorr)
            Me.dcS92c1 = New DataColumn("S92c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS92c1)
            Me.dcS92c2 = New DataColumn("S92c2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS92c2)
            Me.dcS93PerdPreAnnoPrec = New DataColumn("S93PerdPreAnnoPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS93PerdPreAnnoPrec)
            Me.dcS93PerdPre = New DataColumn("S93PerdPre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS93PerdPre)
            Me.dcS93 = New DataColumn("S93", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcS93)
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
            Me.Constraints.Add(New UniqueConstraint("Uqc760_163", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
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

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property S91CodFisColumn() As DataColumn
            Get
                Return Me.dcS91CodFis
            End Get
        End Property

        Public ReadOnly Property S91_RHColumn() As DataColumn
            Get
                Return Me.dcS91_RH
            End Get
        End Property

        Public ReadOnly Property S91_Per1Column() As DataColumn
            Get
                Return Me.dcS91_Per1
            End Get
        End Property

        Public ReadOnly Property S91_PerCorrColumn() As DataColumn
            Get
                Return Me.dcS91_PerCorr
            End Get
        End Property

        Public ReadOnly Property S92c1Column() As DataColumn
            Get
                Return Me.dcS92c1
            End Get
        End Property

        Public ReadOnly Property S92c2Column() As DataColumn
            Get
                Return Me.dcS92c2
            End Get
        End Property

        Public ReadOnly Property S93PerdPreAnnoPrecColumn() As DataColumn
            Get
                Return Me.dcS93PerdPreAnnoPrec
            End Get
        End Property

        Public ReadOnly Property S93PerdPreColumn() As DataColumn
            Get
                Return Me.dcS93PerdPre
            End Get
        End Property

        Public ReadOnly Property S93Column() As DataColumn
            Get
                Return Me.dcS93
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

        Public ReadOnly Property Count() As Int32
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_163Row
            Get
                Return CType(Me.Rows(index), _760_163Row)
            End Get
        End Property

        Public Overrides  Function Clone() As DataTable
            Dim cln As _760_163DataTable = CType(MyBase.Clone, _760_163DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_163Row() As _760_163Row
            Return CType(Me.NewRow(), _760_163Row)
        End Function

        Public Sub Remove_760_163Row(ByVal row As _760_163Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_163Row(ByVal row As _760_163Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides  Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_163Row(builder)
        End Function

        Protected Overrides  Function GetRowType() As System.Type
            Return GetType(_760_163Row)
        End Function

        Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_163Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_163Row)
        End Function

    End Class

    <
    DebuggerStepThrough()
    > Public Class _760_163Row
      Inherits  Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_163 as _760_163DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_163 = CType(Me.Table, _760_163DataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_163.FLAGColumn), Me.dt760_163.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim dc As DataColumn = Me.dt760_163.FLAGColumn
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.FLAGColumn.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_163.DatVarColumn), Me.dt760_163.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim dc As DataColumn = Me.dt760_163.DatVarColumn
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.DatVarColumn.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_163.OraVarColumn), Me.dt760_163.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim dc As DataColumn = Me.dt760_163.OraVarColumn
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.OraVarColumn.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_163.FlagEditColumn), Me.dt760_163.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim dc As DataColumn = Me.dt760_163.FlagEditColumn
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.FlagEditColumn.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_163.ChiavePadreDicColumn), Me.dt760_163.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim dc As DataColumn = Me.dt760_163.ChiavePadreDicColumn
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.ChiavePadreDicColumn.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_163.ChiavePadreCustomColumn), Me.dt760_163.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim dc As DataColumn = Me.dt760_163.ChiavePadreCustomColumn
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.ChiavePadreCustomColumn.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_163.ChiaveCustomColumn), Me.dt760_163.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim dc As DataColumn = Me.dt760_163.ChiaveCustomColumn
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.ChiaveCustomColumn.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public Property Calcolo() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(dt760_163.CalcoloColumn), Me.dt760_163.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
            If not "0|1".Contains(value.ToString()) Then
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_163", value.ToString))
            Else
                Dim dc As DataColumn = Me.dt760_163.CalcoloColumn
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.CalcoloColumn.ColumnName)
                Me.Item(dc) = cell
            End If
            End Set
        End Property

        Public Property S91CodFis() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_163.S91CodFisColumn), Me.dt760_163.S91CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim dc As DataColumn = Me.dt760_163.S91CodFisColumn
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.S91CodFisColumn.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public Property S91_RH() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_163.S91_RHColumn), Me.dt760_163.S91_RHColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim dc As DataColumn = Me.dt760_163.S91_RHColumn
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.S91_RHColumn.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public Property S91_Per1() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_163.S91_Per1Column), Me.dt760_163.S91_Per1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim dc As DataColumn = Me.dt760_163.S91_Per1Column
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.S91_Per1Column.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public ReadOnly Property S91_Per1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_163.S91_Per1Column), Me.dt760_163.S91_Per1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S91_PerCorr() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_163.S91_PerCorrColumn), Me.dt760_163.S91_PerCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim dc As DataColumn = Me.dt760_163.S91_PerCorrColumn
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.S91_PerCorrColumn.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public ReadOnly Property S91_PerCorr(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_163.S91_PerCorrColumn), Me.dt760_163.S91_PerCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S92c1() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_163.S92c1Column), Me.dt760_163.S92c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim dc As DataColumn = Me.dt760_163.S92c1Column
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.S92c1Column.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public ReadOnly Property S92c1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_163.S92c1Column), Me.dt760_163.S92c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S92c2() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_163.S92c2Column), Me.dt760_163.S92c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim dc As DataColumn = Me.dt760_163.S92c2Column
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.S92c2Column.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public ReadOnly Property S92c2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_163.S92c2Column), Me.dt760_163.S92c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S93PerdPreAnnoPrec() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_163.S93PerdPreAnnoPrecColumn), Me.dt760_163.S93PerdPreAnnoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim dc As DataColumn = Me.dt760_163.S93PerdPreAnnoPrecColumn
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.S93PerdPreAnnoPrecColumn.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public ReadOnly Property S93PerdPreAnnoPrec(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_163.S93PerdPreAnnoPrecColumn), Me.dt760_163.S93PerdPreAnnoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S93PerdPre() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_163.S93PerdPreColumn), Me.dt760_163.S93PerdPreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim dc As DataColumn = Me.dt760_163.S93PerdPreColumn
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.S93PerdPreColumn.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public ReadOnly Property S93PerdPre(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_163.S93PerdPreColumn), Me.dt760_163.S93PerdPreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S93() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_163.S93Column), Me.dt760_163.S93Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                Dim dc As DataColumn = Me.dt760_163.S93Column
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.S93Column.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public ReadOnly Property S93(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_163.S93Column), Me.dt760_163.S93Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_163.Sys_NumArcColumn), Me.dt760_163.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Dim dc As DataColumn = Me.dt760_163.Sys_NumArcColumn
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.Sys_NumArcColumn.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Return Me.GetFieldInt(Me.Item(dt760_163.Sys_IdentityColumn), Me.dt760_163.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Dim dc As DataColumn = Me.dt760_163.Sys_IdentityColumn
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.Sys_IdentityColumn.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return Me.GetFieldInt(Me.Item(dt760_163.Sys_NumDicColumn), Me.dt760_163.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                Dim dc As DataColumn = Me.dt760_163.Sys_NumDicColumn
                Dim cell As object = Me.Item(dc)
                Me.SetField(cell, Value, Me.dt760_163.Sys_NumDicColumn.ColumnName)
                Me.Item(dc) = cell
            End Set
        End Property


    End Class

End Class
