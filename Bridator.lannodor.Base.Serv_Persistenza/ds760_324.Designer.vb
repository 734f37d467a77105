Option Strict Off
Option Explicit On

Imports System.Xml
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

#Region "            DATA SET   :   ds760_324" 
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_324
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Dim dt760_324 As _760_324DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            If (Not (ds.Tables("760_324")) Is Nothing) Then
                Tables.Add(New _760_324DataTable(ds.Tables("760_324")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt760_324 = CType(Me.Tables("760_324"), _760_324DataTable)
        If Not dt760_324 Is Nothing Then
            dt760_324.InitVars()
        End If
    End Sub
    Private Sub InitClass()
        DataSetName = "ds760_324"
        EnforceConstraints = True

        dt760_324 = New _760_324DataTable
        Tables.Add(dt760_324)
    End Sub
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim t As DataTable
        For Each t In Tables
            If Object.Equals(t.GetType, objtype) Then Return CType(t, DataTableBase)
        Next
        Return Nothing
    End Function
    Public ReadOnly Property _760_324() As _760_324DataTable
        Get
            Return dt760_324
        End Get
    End Property

#Region "            DataTable   :   760_324"
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_324DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcIntestazione As DataColumn
        Private dcNumAbb As DataColumn
        Private dcCodCom As DataColumn
        Private dcCom As DataColumn
        Private dcPro As DataColumn
        Private dcInd As DataColumn
        Private dcCap As DataColumn
        Private dcCateg As DataColumn
        Private dcDataVer As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_324")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcIntestazione = Me.Columns("Intestazione")
            dcNumAbb = Me.Columns("NumAbb")
            dcCodCom = Me.Columns("CodCom")
            dcCom = Me.Columns("Com")
            dcPro = Me.Columns("Pro")
            dcInd = Me.Columns("Ind")
            dcCap = Me.Columns("Cap")
            dcCateg = Me.Columns("Categ")
            dcDataVer = Me.Columns("DataVer")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcIntestazione = New DataColumn("Intestazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIntestazione.MaxLength = 24
            Columns.Add(dcIntestazione)
            dcNumAbb = New DataColumn("NumAbb", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumAbb.MaxLength = 10
            Columns.Add(dcNumAbb)
            dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            Columns.Add(dcCodCom)
            dcCom = New DataColumn("Com", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCom.MaxLength = 24
            Columns.Add(dcCom)
            dcPro = New DataColumn("Pro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPro.MaxLength = 2
            Columns.Add(dcPro)
            dcInd = New DataColumn("Ind", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcInd.MaxLength = 30
            Columns.Add(dcInd)
            dcCap = New DataColumn("Cap", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCap.MaxLength = 5
            Columns.Add(dcCap)
            dcCateg = New DataColumn("Categ", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCateg.MaxLength = 1
            Columns.Add(dcCateg)
            dcDataVer = New DataColumn("DataVer", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataVer.MaxLength = 8
            Columns.Add(dcDataVer)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            Constraints.Add(New UniqueConstraint("Uqc760_324", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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
        Public ReadOnly Property IntestazioneColumn() As DataColumn
            Get
                Return dcIntestazione
            End Get
        End Property
        Public ReadOnly Property NumAbbColumn() As DataColumn
            Get
                Return dcNumAbb
            End Get
        End Property
        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return dcCodCom
            End Get
        End Property
        Public ReadOnly Property ComColumn() As DataColumn
            Get
                Return dcCom
            End Get
        End Property
        Public ReadOnly Property ProColumn() As DataColumn
            Get
                Return dcPro
            End Get
        End Property
        Public ReadOnly Property IndColumn() As DataColumn
            Get
                Return dcInd
            End Get
        End Property
        Public ReadOnly Property CapColumn() As DataColumn
            Get
                Return dcCap
            End Get
        End Property
        Public ReadOnly Property CategColumn() As DataColumn
            Get
                Return dcCateg
            End Get
        End Property
        Public ReadOnly Property DataVerColumn() As DataColumn
            Get
                Return dcDataVer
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_324Row
            Get
                Return CType(Me.Rows(index), _760_324Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_324DataTable = CType(MyBase.Clone, _760_324DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_324Row() As _760_324Row
            Return CType(Me.NewRow, _760_324Row)
        End Function

        Public Sub Remove_760_324Row(ByVal row As _760_324Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_324Row(ByVal row As _760_324Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_324Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_324Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_324Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_324Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_324Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        Private dt760_324 As _760_324DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            dt760_324 = CType(Me.Table, _760_324DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_324.FLAGColumn), dt760_324.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_324.FLAGColumn), Value, dt760_324.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_324.DatVarColumn), dt760_324.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_324.DatVarColumn), Value, dt760_324.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_324.OraVarColumn), dt760_324.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_324.OraVarColumn), Value, dt760_324.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_324.FlagEditColumn), dt760_324.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_324.FlagEditColumn), Value, dt760_324.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_324.ChiavePadreDicColumn), dt760_324.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_324.ChiavePadreDicColumn), Value, dt760_324.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_324.ChiavePadreCustomColumn), dt760_324.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_324.ChiavePadreCustomColumn), Value, dt760_324.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_324.ChiaveCustomColumn), dt760_324.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_324.ChiaveCustomColumn), Value, dt760_324.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property Intestazione() As String
            Get
                Return GetFieldString(Me(dt760_324.IntestazioneColumn), dt760_324.IntestazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_324.IntestazioneColumn), Value, dt760_324.IntestazioneColumn.ColumnName)
            End Set
        End Property
        Public Property NumAbb() As String
            Get
                Return GetFieldString(Me(dt760_324.NumAbbColumn), dt760_324.NumAbbColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_324.NumAbbColumn), Value, dt760_324.NumAbbColumn.ColumnName)
            End Set
        End Property
        Public Property CodCom() As String
            Get
                Return GetFieldString(Me(dt760_324.CodComColumn), dt760_324.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_324.CodComColumn), Value, dt760_324.CodComColumn.ColumnName)
            End Set
        End Property
        Public Property Com() As String
            Get
                Return GetFieldString(Me(dt760_324.ComColumn), dt760_324.ComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_324.ComColumn), Value, dt760_324.ComColumn.ColumnName)
            End Set
        End Property
        Public Property Pro() As String
            Get
                Return GetFieldString(Me(dt760_324.ProColumn), dt760_324.ProColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_324.ProColumn), Value, dt760_324.ProColumn.ColumnName)
            End Set
        End Property
        Public Property Ind() As String
            Get
                Return GetFieldString(Me(dt760_324.IndColumn), dt760_324.IndColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_324.IndColumn), Value, dt760_324.IndColumn.ColumnName)
            End Set
        End Property
        Public Property Cap() As String
            Get
                Return GetFieldString(Me(dt760_324.CapColumn), dt760_324.CapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_324.CapColumn), Value, dt760_324.CapColumn.ColumnName)
            End Set
        End Property
        Public Property Categ() As String
            Get
                Return GetFieldString(Me(dt760_324.CategColumn), dt760_324.CategColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                If Value IsNot Nothing AndAlso Not (" |A|B|C|D|E").Split("|"c).Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Categ della tabella 760_324", Value.ToString))
                    Exit Property
                End If
                SetField(Me(dt760_324.CategColumn), Value, dt760_324.CategColumn.ColumnName)
            End Set
        End Property
        Public Property DataVer() As String
            Get
                Return GetFieldString(Me(dt760_324.DataVerColumn), dt760_324.DataVerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_324.DataVerColumn), Value, dt760_324.DataVerColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_324.Sys_NumArcColumn), dt760_324.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_324.Sys_NumArcColumn), Value, dt760_324.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_324.Sys_IdentityColumn), dt760_324.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_324.Sys_IdentityColumn), Value, dt760_324.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_324.Sys_NumDicColumn), dt760_324.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_324.Sys_NumDicColumn), Value, dt760_324.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
#End Region

    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_324 = CType(MyBase.Clone, ds760_324)
        cln.InitVars()
        Return cln
    End Function

End Class
#End Region
