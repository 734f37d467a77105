Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_354
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt760_354 As _760_354DataTable

    Public Sub New()
        MyBase.New()
        InitClass()

    End Sub

    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_354")) Is Nothing) Then
                Me.Tables.Add(New _760_354DataTable(ds.Tables("760_354")))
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
        Me.dt760_354 = CType(MyBase.Tables("760_354"), _760_354DataTable)
        If (Not (Me.dt760_354) Is Nothing) Then
            Me.dt760_354.InitVars()
        End If
    End Sub


    Private Sub InitClass()
        Me.DataSetName = "ds760_354"
        Me.EnforceConstraints = True
        Me.dt760_354 = New _760_354DataTable()
        MyBase.Tables.Add(Me.dt760_354)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Overloads Function GetTabellaByType(objtype As Type) As DataTableBase
        Dim t As DataTable
        For Each t In Tables
            If Equals(t.GetType, objtype) Then
                Return CType(t, DataTableBase)
            End If
        Next
        Return Nothing
    End Function


    Public ReadOnly Property _760_354 As _760_354DataTable
        Get
            Return Me.dt760_354
        End Get
    End Property

    Public Overrides Function Clone() As DataSet

        Dim cln As ds760_354 = CType(MyBase.Clone, ds760_354)
        cln.InitVars()
        Return cln

    End Function

#Region "DataTable Class"

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_354DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodRegBase As DataColumn
        Private dcQuadro As DataColumn
        Private dcTipoNorma As DataColumn
        Private dcAnno As DataColumn
        Private dcNumero As DataColumn
        Private dcArticolo As DataColumn
        Private dcEstensione As DataColumn
        Private dcComma_Num As DataColumn
        Private dcComma_Est As DataColumn
        Private dcComma_Let As DataColumn
        Private dcCodCar As DataColumn
        Private dcCodAtt As DataColumn
        Private dcSettore As DataColumn
        Private dcTipoSIEG As DataColumn
        Private dcDataIni As DataColumn
        Private dcDataFin As DataColumn
        Private dcCodReg As DataColumn
        Private dcCodCom As DataColumn
        Private dcTipologiaCosti As DataColumn
        Private dcCostiAgev As DataColumn
        Private dcIntAiuto As DataColumn
        Private dcImpAiutoSpet As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_354")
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
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCodRegBase = MyBase.Columns("CodRegBase")
            Me.dcQuadro = MyBase.Columns("Quadro")
            Me.dcTipoNorma = MyBase.Columns("TipoNorma")
            Me.dcAnno = MyBase.Columns("Anno")
            Me.dcNumero = MyBase.Columns("Numero")
            Me.dcArticolo = MyBase.Columns("Articolo")
            Me.dcEstensione = MyBase.Columns("Estensione")
            Me.dcComma_Num = MyBase.Columns("Comma_Num")
            Me.dcComma_Est = MyBase.Columns("Comma_Est")
            Me.dcComma_Let = MyBase.Columns("Comma_Let")
            Me.dcCodCar = MyBase.Columns("CodCar")
            Me.dcCodAtt = MyBase.Columns("CodAtt")
            Me.dcSettore = MyBase.Columns("Settore")
            Me.dcTipoSIEG = MyBase.Columns("TipoSIEG")
            Me.dcDataIni = MyBase.Columns("DataIni")
            Me.dcDataFin = MyBase.Columns("DataFin")
            Me.dcCodReg = MyBase.Columns("CodReg")
            Me.dcCodCom = MyBase.Columns("CodCom")
            Me.dcTipologiaCosti = MyBase.Columns("TipologiaCosti")
            Me.dcCostiAgev = MyBase.Columns("CostiAgev")
            Me.dcIntAiuto = MyBase.Columns("IntAiuto")
            Me.dcImpAiutoSpet = MyBase.Columns("ImpAiutoSpet")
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
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcCodRegBase = New DataColumn("CodRegBase", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodRegBase.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodRegBase)
            Me.dcQuadro = New DataColumn("Quadro", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcQuadro)
            Me.dcTipoNorma = New DataColumn("TipoNorma", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoNorma)
            Me.dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno)
            Me.dcNumero = New DataColumn("Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumero.MaxLength = 5
            MyBase.Columns.Add(Me.dcNumero)
            Me.dcArticolo = New DataColumn("Articolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcArticolo.MaxLength = 5
            MyBase.Columns.Add(Me.dcArticolo)
            Me.dcEstensione = New DataColumn("Estensione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEstensione)
            Me.dcComma_Num = New DataColumn("Comma_Num", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComma_Num.MaxLength = 5
            MyBase.Columns.Add(Me.dcComma_Num)
            Me.dcComma_Est = New DataColumn("Comma_Est", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcComma_Est)
            Me.dcComma_Let = New DataColumn("Comma_Let", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComma_Let.MaxLength = 5
            MyBase.Columns.Add(Me.dcComma_Let)
            Me.dcCodCar = New DataColumn("CodCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCar.MaxLength = 20
            MyBase.Columns.Add(Me.dcCodCar)
            Me.dcCodAtt = New DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAtt.MaxLength = 6
            MyBase.Columns.Add(Me.dcCodAtt)
            Me.dcSettore = New DataColumn("Settore", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSettore)
            Me.dcTipoSIEG = New DataColumn("TipoSIEG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoSIEG)
            Me.dcDataIni = New DataColumn("DataIni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataIni.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataIni)
            Me.dcDataFin = New DataColumn("DataFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataFin.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataFin)
            Me.dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodReg.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodReg)
            Me.dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCom.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodCom)
            Me.dcTipologiaCosti = New DataColumn("TipologiaCosti", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipologiaCosti)
            Me.dcCostiAgev = New DataColumn("CostiAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCostiAgev)
            Me.dcIntAiuto = New DataColumn("IntAiuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIntAiuto)
            Me.dcImpAiutoSpet = New DataColumn("ImpAiutoSpet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpAiutoSpet)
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
            Me.Constraints.Add(New UniqueConstraint("Uqc760_354", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        Public ReadOnly Property FLAGColumn As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property CodRegBaseColumn As DataColumn
            Get
                Return Me.dcCodRegBase
            End Get
        End Property

        Public ReadOnly Property QuadroColumn As DataColumn
            Get
                Return Me.dcQuadro
            End Get
        End Property

        Public ReadOnly Property TipoNormaColumn As DataColumn
            Get
                Return Me.dcTipoNorma
            End Get
        End Property

        Public ReadOnly Property AnnoColumn As DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property

        Public ReadOnly Property NumeroColumn As DataColumn
            Get
                Return Me.dcNumero
            End Get
        End Property

        Public ReadOnly Property ArticoloColumn As DataColumn
            Get
                Return Me.dcArticolo
            End Get
        End Property

        Public ReadOnly Property EstensioneColumn As DataColumn
            Get
                Return Me.dcEstensione
            End Get
        End Property

        Public ReadOnly Property Comma_NumColumn As DataColumn
            Get
                Return Me.dcComma_Num
            End Get
        End Property

        Public ReadOnly Property Comma_EstColumn As DataColumn
            Get
                Return Me.dcComma_Est
            End Get
        End Property

        Public ReadOnly Property Comma_LetColumn As DataColumn
            Get
                Return Me.dcComma_Let
            End Get
        End Property

        Public ReadOnly Property CodCarColumn As DataColumn
            Get
                Return Me.dcCodCar
            End Get
        End Property

        Public ReadOnly Property CodAttColumn As DataColumn
            Get
                Return Me.dcCodAtt
            End Get
        End Property

        Public ReadOnly Property SettoreColumn As DataColumn
            Get
                Return Me.dcSettore
            End Get
        End Property

        Public ReadOnly Property TipoSIEGColumn As DataColumn
            Get
                Return Me.dcTipoSIEG
            End Get
        End Property

        Public ReadOnly Property DataIniColumn As DataColumn
            Get
                Return Me.dcDataIni
            End Get
        End Property

        Public ReadOnly Property DataFinColumn As DataColumn
            Get
                Return Me.dcDataFin
            End Get
        End Property

        Public ReadOnly Property CodRegColumn As DataColumn
            Get
                Return Me.dcCodReg
            End Get
        End Property

        Public ReadOnly Property CodComColumn As DataColumn
            Get
                Return Me.dcCodCom
            End Get
        End Property

        Public ReadOnly Property TipologiaCostiColumn As DataColumn
            Get
                Return Me.dcTipologiaCosti
            End Get
        End Property

        Public ReadOnly Property CostiAgevColumn As DataColumn
            Get
                Return Me.dcCostiAgev
            End Get
        End Property

        Public ReadOnly Property IntAiutoColumn As DataColumn
            Get
                Return Me.dcIntAiuto
            End Get
        End Property

        Public ReadOnly Property ImpAiutoSpetColumn As DataColumn
            Get
                Return Me.dcImpAiutoSpet
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_354Row
            Get
                Return CType(Me.Rows(index), _760_354Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable

            Dim cln As _760_354DataTable = CType(MyBase.Clone, _760_354DataTable)
            cln.InitVars()
            Return cln

        End Function

        Public Function New_760_354Row() As _760_354Row
            Return CType(Me.NewRow, _760_354Row)
        End Function

        Public Sub Remove_760_354Row(ByVal row As _760_354Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_354Row(ByVal row As _760_354Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_354Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_354Row)
        End Function

        Public Function FindByKey( _
            ChiavePadreDic As System.String, _
            ChiavePadreCustom As System.String, _
            ChiaveCustom As System.String, _
            ChiaveMov As System.String, _
            Sys_NumArc As System.String) As _760_354Row

            Return DirectCast(Me.Rows.Find(New [Object]() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_354Row)
        End Function

    End Class



    '''<summary>
    '''Represents strongly named  rows of DataRow.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_354Row
        Inherits DataRowBase

        Private dt760_354 As _760_354DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_354 = CType(Me.Table, _760_354DataTable)

        End Sub

        Public Property FLAG As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.FLAGColumn), dt760_354.FLAGColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.FLAGColumn), value, dt760_354.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.DatVarColumn), dt760_354.DatVarColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.DatVarColumn), value, dt760_354.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.OraVarColumn), dt760_354.OraVarColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.OraVarColumn), value, dt760_354.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.FlagEditColumn), dt760_354.FlagEditColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.FlagEditColumn), value, dt760_354.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.ChiavePadreDicColumn), dt760_354.ChiavePadreDicColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.ChiavePadreDicColumn), value, dt760_354.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.ChiavePadreCustomColumn), dt760_354.ChiavePadreCustomColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.ChiavePadreCustomColumn), value, dt760_354.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.ChiaveCustomColumn), dt760_354.ChiaveCustomColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.ChiaveCustomColumn), value, dt760_354.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.ChiaveMovColumn), dt760_354.ChiaveMovColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.ChiaveMovColumn), value, dt760_354.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property CodRegBase As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.CodRegBaseColumn), dt760_354.CodRegBaseColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.CodRegBaseColumn), value, dt760_354.CodRegBaseColumn.ColumnName)
            End Set
        End Property

        Public Property Quadro As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_354.QuadroColumn), dt760_354.QuadroColumn.ColumnName)

            End Get
            Set(value As Int16)
                If Not ("0|1|2|3".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Quadro della tabella 760_354", value.ToString))
                    Return
                End If
                Me.SetField(Me.Item(Me.dt760_354.QuadroColumn), value, dt760_354.QuadroColumn.ColumnName)
            End Set
        End Property

        Public Property TipoNorma As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_354.TipoNormaColumn), dt760_354.TipoNormaColumn.ColumnName)

            End Get
            Set(value As Int16)
                If Not ("0|1|2|3|4|5".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoNorma della tabella 760_354", value.ToString))
                    Return
                End If
                Me.SetField(Me.Item(Me.dt760_354.TipoNormaColumn), value, dt760_354.TipoNormaColumn.ColumnName)
            End Set
        End Property

        Public Property Anno As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.AnnoColumn), dt760_354.AnnoColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.AnnoColumn), value, dt760_354.AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property Numero As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.NumeroColumn), dt760_354.NumeroColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.NumeroColumn), value, dt760_354.NumeroColumn.ColumnName)
            End Set
        End Property

        Public Property Articolo As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.ArticoloColumn), dt760_354.ArticoloColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.ArticoloColumn), value, dt760_354.ArticoloColumn.ColumnName)
            End Set
        End Property

        Public Property Estensione As Int16

            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_354.EstensioneColumn), dt760_354.EstensioneColumn.ColumnName)

            End Get
            Set(value As Int16)
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Estensione della tabella 760_354", value.ToString))
                    Return
                End If
                Me.SetField(Me.Item(Me.dt760_354.EstensioneColumn), value, dt760_354.EstensioneColumn.ColumnName)
            End Set
        End Property

        Public Property Comma_Num As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.Comma_NumColumn), dt760_354.Comma_NumColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.Comma_NumColumn), value, dt760_354.Comma_NumColumn.ColumnName)
            End Set
        End Property

        Public Property Comma_Est As Int16

            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_354.Comma_EstColumn), dt760_354.Comma_EstColumn.ColumnName)

            End Get
            Set(value As Int16)
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Comma_Est della tabella 760_354", value.ToString))
                    Return
                End If
                Me.SetField(Me.Item(Me.dt760_354.Comma_EstColumn), value, dt760_354.Comma_EstColumn.ColumnName)
            End Set
        End Property

        Public Property Comma_Let As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.Comma_LetColumn), dt760_354.Comma_LetColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.Comma_LetColumn), value, dt760_354.Comma_LetColumn.ColumnName)
            End Set
        End Property

        Public Property CodCar As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.CodCarColumn), dt760_354.CodCarColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.CodCarColumn), value, dt760_354.CodCarColumn.ColumnName)
            End Set
        End Property

        Public Property CodAtt As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.CodAttColumn), dt760_354.CodAttColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.CodAttColumn), value, dt760_354.CodAttColumn.ColumnName)
            End Set
        End Property

        Public Property Settore As Int16

            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_354.SettoreColumn), dt760_354.SettoreColumn.ColumnName)

            End Get
            Set(value As Int16)
                If Not ("0|1|2|3|4|5".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Settore della tabella 760_354", value.ToString))
                    Return
                End If
                Me.SetField(Me.Item(Me.dt760_354.SettoreColumn), value, dt760_354.SettoreColumn.ColumnName)
            End Set
        End Property

        Public Property TipoSIEG As Int16

            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_354.TipoSIEGColumn), dt760_354.TipoSIEGColumn.ColumnName)

            End Get
            Set(value As Int16)
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSIEG della tabella 760_354", value.ToString))
                    Return
                End If
                Me.SetField(Me.Item(Me.dt760_354.TipoSIEGColumn), value, dt760_354.TipoSIEGColumn.ColumnName)
            End Set
        End Property

        Public Property DataIni As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.DataIniColumn), dt760_354.DataIniColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.DataIniColumn), value, dt760_354.DataIniColumn.ColumnName)
            End Set
        End Property

        Public Property DataFin As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.DataFinColumn), dt760_354.DataFinColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.DataFinColumn), value, dt760_354.DataFinColumn.ColumnName)
            End Set
        End Property

        Public Property CodReg As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.CodRegColumn), dt760_354.CodRegColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.CodRegColumn), value, dt760_354.CodRegColumn.ColumnName)
            End Set
        End Property

        Public Property CodCom As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.CodComColumn), dt760_354.CodComColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.CodComColumn), value, dt760_354.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property TipologiaCosti As Int16

            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_354.TipologiaCostiColumn), dt760_354.TipologiaCostiColumn.ColumnName)

            End Get
            Set(value As Int16)
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipologiaCosti della tabella 760_354", value.ToString))
                    Return
                End If
                Me.SetField(Me.Item(Me.dt760_354.TipologiaCostiColumn), value, dt760_354.TipologiaCostiColumn.ColumnName)
            End Set
        End Property

        Public Property CostiAgev As Long

            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_354.CostiAgevColumn), dt760_354.CostiAgevColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt760_354.CostiAgevColumn), value, dt760_354.CostiAgevColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiAgev(bolNegative As Boolean) As Long

            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_354.CostiAgevColumn), dt760_354.CostiAgevColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property IntAiuto As Decimal

            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_354.IntAiutoColumn), dt760_354.IntAiutoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me.Item(Me.dt760_354.IntAiutoColumn), value, dt760_354.IntAiutoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IntAiuto(bolNegative As Boolean) As Decimal

            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_354.IntAiutoColumn), dt760_354.IntAiutoColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property ImpAiutoSpet As Long

            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_354.ImpAiutoSpetColumn), dt760_354.ImpAiutoSpetColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me.Item(Me.dt760_354.ImpAiutoSpetColumn), value, dt760_354.ImpAiutoSpetColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpAiutoSpet(bolNegative As Boolean) As Long

            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_354.ImpAiutoSpetColumn), dt760_354.ImpAiutoSpetColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Sys_NumArc As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_354.Sys_NumArcColumn), dt760_354.Sys_NumArcColumn.ColumnName)

            End Get
            Set(value As String)
                Me.SetField(Me.Item(Me.dt760_354.Sys_NumArcColumn), value, dt760_354.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity As Int32
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt760_354.Sys_IdentityColumn), dt760_354.Sys_IdentityColumn.ColumnName)

            End Get
            Set(value As Int32)
                Me.SetField(Me.Item(Me.dt760_354.Sys_IdentityColumn), value, dt760_354.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic As Int32
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt760_354.Sys_NumDicColumn), dt760_354.Sys_NumDicColumn.ColumnName)

            End Get
            Set(value As Int32)
                Me.SetField(Me.Item(Me.dt760_354.Sys_NumDicColumn), value, dt760_354.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
