Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Collections
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
DebuggerStepThrough()> _
Public Class ds760_469
    Inherits DataSetBase

    Private dt760_469 As _760_469DataTable

#Region " Costruttori "

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_469")) Is Nothing) Then Me.Tables.Add(New _760_469DataTable(ds.Tables("760_469")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    Friend Overloads Sub InitVars()
        dt760_469 = CType(Me.Tables("760_469"), _760_469DataTable)
        If Not dt760_469 Is Nothing Then dt760_469.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_469"
        Me.EnforceConstraints = True
        dt760_469 = New _760_469DataTable()
        Me.Tables.Add(dt760_469)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType(), objtype) Then Return dt
        Next
        Return Nothing
    End Function

#End Region

#Region " Proprieta Tabelle  "

    Public ReadOnly Property _760_469() As _760_469DataTable
        Get
            Return dt760_469
        End Get
    End Property
#End Region

#Region " Override dei metodi per le classi derivate subtyped "


    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_469 = CType(MyBase.Clone, ds760_469)
        cln.InitVars()
        Return cln
    End Function

#End Region

#Region " Classe Tabella 760_469 "

    <DebuggerStepThrough()> _
    Public Class _760_469DataTable
        Inherits DataTableBase
        Implements IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcS530Beni As DataColumn
        Private dcS530Personale As DataColumn
        Private dcS530Ammortamenti As DataColumn
        Private dcS530AltriCosti As DataColumn
        Private dcS530CostiExtra As DataColumn
        Private dcS530CodFisForn As DataColumn
        Private dcS530Comma10b As DataColumn
        Private dcS531Beni As DataColumn
        Private dcS531Personale As DataColumn
        Private dcS531Ammortamenti As DataColumn
        Private dcS531AltriCosti As DataColumn
        Private dcS531CostiExtra As DataColumn
        Private dcS531CodFisForn As DataColumn
        Private dcS531Comma10b As DataColumn
        Private dcS532Beni As DataColumn
        Private dcS532Personale As DataColumn
        Private dcS532Ammortamenti As DataColumn
        Private dcS532AltriCosti As DataColumn
        Private dcS532CostiExtra As DataColumn
        Private dcS532CodFisForn As DataColumn
        Private dcS532Comma10b As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_469")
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
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcS530Beni = MyBase.Columns("S530Beni")
            dcS530Personale = MyBase.Columns("S530Personale")
            dcS530Ammortamenti = MyBase.Columns("S530Ammortamenti")
            dcS530AltriCosti = MyBase.Columns("S530AltriCosti")
            dcS530CostiExtra = MyBase.Columns("S530CostiExtra")
            dcS530CodFisForn = MyBase.Columns("S530CodFisForn")
            dcS530Comma10b = MyBase.Columns("S530Comma10b")
            dcS531Beni = MyBase.Columns("S531Beni")
            dcS531Personale = MyBase.Columns("S531Personale")
            dcS531Ammortamenti = MyBase.Columns("S531Ammortamenti")
            dcS531AltriCosti = MyBase.Columns("S531AltriCosti")
            dcS531CostiExtra = MyBase.Columns("S531CostiExtra")
            dcS531CodFisForn = MyBase.Columns("S531CodFisForn")
            dcS531Comma10b = MyBase.Columns("S531Comma10b")
            dcS532Beni = MyBase.Columns("S532Beni")
            dcS532Personale = MyBase.Columns("S532Personale")
            dcS532Ammortamenti = MyBase.Columns("S532Ammortamenti")
            dcS532AltriCosti = MyBase.Columns("S532AltriCosti")
            dcS532CostiExtra = MyBase.Columns("S532CostiExtra")
            dcS532CodFisForn = MyBase.Columns("S532CodFisForn")
            dcS532Comma10b = MyBase.Columns("S532Comma10b")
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
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcS530Beni = New DataColumn("S530Beni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS530Beni)
            dcS530Personale = New DataColumn("S530Personale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS530Personale)
            dcS530Ammortamenti = New DataColumn("S530Ammortamenti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS530Ammortamenti)
            dcS530AltriCosti = New DataColumn("S530AltriCosti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS530AltriCosti)
            dcS530CostiExtra = New DataColumn("S530CostiExtra", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS530CostiExtra)
            dcS530CodFisForn = New DataColumn("S530CodFisForn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS530CodFisForn.MaxLength = 16
            MyBase.Columns.Add(dcS530CodFisForn)
            dcS530Comma10b = New DataColumn("S530Comma10b", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS530Comma10b.MaxLength = 1
            MyBase.Columns.Add(dcS530Comma10b)
            dcS531Beni = New DataColumn("S531Beni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS531Beni)
            dcS531Personale = New DataColumn("S531Personale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS531Personale)
            dcS531Ammortamenti = New DataColumn("S531Ammortamenti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS531Ammortamenti)
            dcS531AltriCosti = New DataColumn("S531AltriCosti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS531AltriCosti)
            dcS531CostiExtra = New DataColumn("S531CostiExtra", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS531CostiExtra)
            dcS531CodFisForn = New DataColumn("S531CodFisForn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS531CodFisForn.MaxLength = 16
            MyBase.Columns.Add(dcS531CodFisForn)
            dcS531Comma10b = New DataColumn("S531Comma10b", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS531Comma10b.MaxLength = 1
            MyBase.Columns.Add(dcS531Comma10b)
            dcS532Beni = New DataColumn("S532Beni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS532Beni)
            dcS532Personale = New DataColumn("S532Personale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS532Personale)
            dcS532Ammortamenti = New DataColumn("S532Ammortamenti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS532Ammortamenti)
            dcS532AltriCosti = New DataColumn("S532AltriCosti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS532AltriCosti)
            dcS532CostiExtra = New DataColumn("S532CostiExtra", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcS532CostiExtra)
            dcS532CodFisForn = New DataColumn("S532CodFisForn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS532CodFisForn.MaxLength = 16
            MyBase.Columns.Add(dcS532CodFisForn)
            dcS532Comma10b = New DataColumn("S532Comma10b", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcS532Comma10b.MaxLength = 1
            MyBase.Columns.Add(dcS532Comma10b)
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
            Me.Constraints.Add(New UniqueConstraint("Uqc760_469", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property S530BeniColumn() As DataColumn
            Get
                Return dcS530Beni
            End Get
        End Property

        Public ReadOnly Property S530PersonaleColumn() As DataColumn
            Get
                Return dcS530Personale
            End Get
        End Property

        Public ReadOnly Property S530AmmortamentiColumn() As DataColumn
            Get
                Return dcS530Ammortamenti
            End Get
        End Property

        Public ReadOnly Property S530AltriCostiColumn() As DataColumn
            Get
                Return dcS530AltriCosti
            End Get
        End Property

        Public ReadOnly Property S530CostiExtraColumn() As DataColumn
            Get
                Return dcS530CostiExtra
            End Get
        End Property

        Public ReadOnly Property S530CodFisFornColumn() As DataColumn
            Get
                Return dcS530CodFisForn
            End Get
        End Property

        Public ReadOnly Property S530Comma10bColumn() As DataColumn
            Get
                Return dcS530Comma10b
            End Get
        End Property

        Public ReadOnly Property S531BeniColumn() As DataColumn
            Get
                Return dcS531Beni
            End Get
        End Property

        Public ReadOnly Property S531PersonaleColumn() As DataColumn
            Get
                Return dcS531Personale
            End Get
        End Property

        Public ReadOnly Property S531AmmortamentiColumn() As DataColumn
            Get
                Return dcS531Ammortamenti
            End Get
        End Property

        Public ReadOnly Property S531AltriCostiColumn() As DataColumn
            Get
                Return dcS531AltriCosti
            End Get
        End Property

        Public ReadOnly Property S531CostiExtraColumn() As DataColumn
            Get
                Return dcS531CostiExtra
            End Get
        End Property

        Public ReadOnly Property S531CodFisFornColumn() As DataColumn
            Get
                Return dcS531CodFisForn
            End Get
        End Property

        Public ReadOnly Property S531Comma10bColumn() As DataColumn
            Get
                Return dcS531Comma10b
            End Get
        End Property

        Public ReadOnly Property S532BeniColumn() As DataColumn
            Get
                Return dcS532Beni
            End Get
        End Property

        Public ReadOnly Property S532PersonaleColumn() As DataColumn
            Get
                Return dcS532Personale
            End Get
        End Property

        Public ReadOnly Property S532AmmortamentiColumn() As DataColumn
            Get
                Return dcS532Ammortamenti
            End Get
        End Property

        Public ReadOnly Property S532AltriCostiColumn() As DataColumn
            Get
                Return dcS532AltriCosti
            End Get
        End Property

        Public ReadOnly Property S532CostiExtraColumn() As DataColumn
            Get
                Return dcS532CostiExtra
            End Get
        End Property

        Public ReadOnly Property S532CodFisFornColumn() As DataColumn
            Get
                Return dcS532CodFisForn
            End Get
        End Property

        Public ReadOnly Property S532Comma10bColumn() As DataColumn
            Get
                Return dcS532Comma10b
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
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_469Row
            Get
                Return CType(Me.Rows(index), _760_469Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _760_469DataTable = CType(MyBase.Clone, _760_469DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_469Row() As _760_469Row
            Return CType(Me.NewRow, _760_469Row)
        End Function

        Public Sub Remove_760_469Row(ByVal row As _760_469Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_469Row(ByVal row As _760_469Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_469Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_469Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_469Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_469Row)
        End Function
    End Class

#End Region

#Region " Classe riga 760_469 "

    <DebuggerStepThrough()> _
    Public Class _760_469Row
        Inherits DataRowBase
        Private dt760_469 As _760_469DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_469 = CType(Me.Table, _760_469DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_469.FLAGColumn), dt760_469.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_469.FLAGColumn), Value, dt760_469.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_469.DatVarColumn), dt760_469.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_469.DatVarColumn), Value, dt760_469.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_469.OraVarColumn), dt760_469.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_469.OraVarColumn), Value, dt760_469.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_469.FlagEditColumn), dt760_469.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_469.FlagEditColumn), Value, dt760_469.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_469.ChiavePadreDicColumn), dt760_469.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_469.ChiavePadreDicColumn), Value, dt760_469.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_469.ChiavePadreCustomColumn), dt760_469.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_469.ChiavePadreCustomColumn), Value, dt760_469.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_469.ChiaveCustomColumn), dt760_469.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_469.ChiaveCustomColumn), Value, dt760_469.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property S530Beni() As Long
            Get
                Return GetFieldlong(Me(dt760_469.S530BeniColumn), dt760_469.S530BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_469.S530BeniColumn), Value, dt760_469.S530BeniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S530Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_469.S530BeniColumn), dt760_469.S530BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S530Personale() As Long
            Get
                Return GetFieldlong(Me(dt760_469.S530PersonaleColumn), dt760_469.S530PersonaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_469.S530PersonaleColumn), Value, dt760_469.S530PersonaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S530Personale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_469.S530PersonaleColumn), dt760_469.S530PersonaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S530Ammortamenti() As Long
            Get
                Return GetFieldlong(Me(dt760_469.S530AmmortamentiColumn), dt760_469.S530AmmortamentiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_469.S530AmmortamentiColumn), Value, dt760_469.S530AmmortamentiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S530Ammortamenti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_469.S530AmmortamentiColumn), dt760_469.S530AmmortamentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S530AltriCosti() As Long
            Get
                Return GetFieldlong(Me(dt760_469.S530AltriCostiColumn), dt760_469.S530AltriCostiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_469.S530AltriCostiColumn), Value, dt760_469.S530AltriCostiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S530AltriCosti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_469.S530AltriCostiColumn), dt760_469.S530AltriCostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S530CostiExtra() As Long
            Get
                Return GetFieldlong(Me(dt760_469.S530CostiExtraColumn), dt760_469.S530CostiExtraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_469.S530CostiExtraColumn), Value, dt760_469.S530CostiExtraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S530CostiExtra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_469.S530CostiExtraColumn), dt760_469.S530CostiExtraColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S530CodFisForn() As String
            Get
                Return GetFieldString(Me(dt760_469.S530CodFisFornColumn), dt760_469.S530CodFisFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_469.S530CodFisFornColumn), Value, dt760_469.S530CodFisFornColumn.ColumnName)
            End Set
        End Property

        Public Property S530Comma10b() As String
            Get
                Return GetFieldString(Me(dt760_469.S530Comma10bColumn), dt760_469.S530Comma10bColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_469.S530Comma10bColumn), Value, dt760_469.S530Comma10bColumn.ColumnName)
            End Set
        End Property

        Public Property S531Beni() As Long
            Get
                Return GetFieldlong(Me(dt760_469.S531BeniColumn), dt760_469.S531BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_469.S531BeniColumn), Value, dt760_469.S531BeniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S531Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_469.S531BeniColumn), dt760_469.S531BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S531Personale() As Long
            Get
                Return GetFieldlong(Me(dt760_469.S531PersonaleColumn), dt760_469.S531PersonaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_469.S531PersonaleColumn), Value, dt760_469.S531PersonaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S531Personale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_469.S531PersonaleColumn), dt760_469.S531PersonaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S531Ammortamenti() As Long
            Get
                Return GetFieldlong(Me(dt760_469.S531AmmortamentiColumn), dt760_469.S531AmmortamentiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_469.S531AmmortamentiColumn), Value, dt760_469.S531AmmortamentiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S531Ammortamenti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_469.S531AmmortamentiColumn), dt760_469.S531AmmortamentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S531AltriCosti() As Long
            Get
                Return GetFieldlong(Me(dt760_469.S531AltriCostiColumn), dt760_469.S531AltriCostiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_469.S531AltriCostiColumn), Value, dt760_469.S531AltriCostiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S531AltriCosti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_469.S531AltriCostiColumn), dt760_469.S531AltriCostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S531CostiExtra() As Long
            Get
                Return GetFieldlong(Me(dt760_469.S531CostiExtraColumn), dt760_469.S531CostiExtraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_469.S531CostiExtraColumn), Value, dt760_469.S531CostiExtraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S531CostiExtra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_469.S531CostiExtraColumn), dt760_469.S531CostiExtraColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S531CodFisForn() As String
            Get
                Return GetFieldString(Me(dt760_469.S531CodFisFornColumn), dt760_469.S531CodFisFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_469.S531CodFisFornColumn), Value, dt760_469.S531CodFisFornColumn.ColumnName)
            End Set
        End Property

        Public Property S531Comma10b() As String
            Get
                Return GetFieldString(Me(dt760_469.S531Comma10bColumn), dt760_469.S531Comma10bColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_469.S531Comma10bColumn), Value, dt760_469.S531Comma10bColumn.ColumnName)
            End Set
        End Property

        Public Property S532Beni() As Long
            Get
                Return GetFieldlong(Me(dt760_469.S532BeniColumn), dt760_469.S532BeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_469.S532BeniColumn), Value, dt760_469.S532BeniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S532Beni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_469.S532BeniColumn), dt760_469.S532BeniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532Personale() As Long
            Get
                Return GetFieldlong(Me(dt760_469.S532PersonaleColumn), dt760_469.S532PersonaleColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_469.S532PersonaleColumn), Value, dt760_469.S532PersonaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S532Personale(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_469.S532PersonaleColumn), dt760_469.S532PersonaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532Ammortamenti() As Long
            Get
                Return GetFieldlong(Me(dt760_469.S532AmmortamentiColumn), dt760_469.S532AmmortamentiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_469.S532AmmortamentiColumn), Value, dt760_469.S532AmmortamentiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S532Ammortamenti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_469.S532AmmortamentiColumn), dt760_469.S532AmmortamentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532AltriCosti() As Long
            Get
                Return GetFieldlong(Me(dt760_469.S532AltriCostiColumn), dt760_469.S532AltriCostiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_469.S532AltriCostiColumn), Value, dt760_469.S532AltriCostiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S532AltriCosti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_469.S532AltriCostiColumn), dt760_469.S532AltriCostiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532CostiExtra() As Long
            Get
                Return GetFieldlong(Me(dt760_469.S532CostiExtraColumn), dt760_469.S532CostiExtraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_469.S532CostiExtraColumn), Value, dt760_469.S532CostiExtraColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S532CostiExtra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_469.S532CostiExtraColumn), dt760_469.S532CostiExtraColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S532CodFisForn() As String
            Get
                Return GetFieldString(Me(dt760_469.S532CodFisFornColumn), dt760_469.S532CodFisFornColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_469.S532CodFisFornColumn), Value, dt760_469.S532CodFisFornColumn.ColumnName)
            End Set
        End Property

        Public Property S532Comma10b() As String
            Get
                Return GetFieldString(Me(dt760_469.S532Comma10bColumn), dt760_469.S532Comma10bColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_469.S532Comma10bColumn), Value, dt760_469.S532Comma10bColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_469.Sys_NumArcColumn), dt760_469.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_469.Sys_NumArcColumn), Value, dt760_469.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_469.Sys_IdentityColumn), dt760_469.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_469.Sys_IdentityColumn), Value, dt760_469.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_469.Sys_NumDicColumn), dt760_469.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_469.Sys_NumDicColumn), Value, dt760_469.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
