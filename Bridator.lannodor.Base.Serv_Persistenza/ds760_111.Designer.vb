Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_111
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "   Definizione variabili"
    Private dt760_111 As _760_111DataTable
#End Region

#Region "   Costruttori"

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_111")) Is Nothing) Then
                MyBase.Tables.Add(New _760_111DataTable(ds.Tables("760_111")))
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

#End Region

#Region "   Inizializzazione variabili"
    Friend Sub InitVars()

        dt760_111 = CType(MyBase.Tables("760_111"), _760_111DataTable)
        If (Not (dt760_111) Is Nothing) Then
            dt760_111.InitVars()
        End If


    End Sub
#End Region

#Region "   InitClass"
   Private Sub InitClass()
        DataSetName = "ds760_111"
        EnforceConstraints = True

        dt760_111 = New _760_111DataTable()
        MyBase.Tables.Add(dt760_111)


    End Sub
#End Region

#Region "   Overrides"

    Protected Overrides Function ShouldSerializeTables() As Boolean
        ShouldSerializeTables = False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ShouldSerializeRelations = False
    End Function

#End Region

#Region "   Procedure / Funzioni"

    '*** Ritorna direttamente le proprieta' della tabella.
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim tab As DataTable
        For Each tab In Tables
            If Equals(tab.GetType, objtype) Then
                Return tab
            End If
        Next
        Return Nothing
    End Function

#End Region

#Region "   Proprieta' delle tabelle associate"

    Public ReadOnly Property _760_111() As _760_111DataTable
        Get
            Return dt760_111
        End Get
    End Property

#End Region


    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_111 = CType(MyBase.Clone, ds760_111)
        cln.InitVars()
        Return cln
    End Function

#Region "_760_111DataTable"
    ' <summary>
    ' Represents the strongly named DataTable class.
    ' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_111DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "   Costanti"
#End Region

#Region "   Definizione delle colonne"

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcCalc_H As DataColumn
        Private dcRagSoc As DataColumn
        Private dcCodifNew As DataColumn
        Private dcTipo As DataColumn
        Private dcRedIrp As DataColumn
        Private dcAli As DataColumn
        Private dcPerdite As DataColumn
        Private dcReddTerr As DataColumn
        Private dcCodAna As DataColumn
        Private dcDatVarAna As DataColumn
        Private dcOraVarAna As DataColumn
        Private dcDatVarCarR As DataColumn
        Private dcOraVarCarR As DataColumn
        Private dcPartNoAnag As DataColumn
        Private dcRedDich As DataColumn
        Private dcRedMin As DataColumn
        Private dcRitDich As DataColumn
        Private dcCreDich As DataColumn
        Private dcCreOrd As DataColumn
        Private dcOneDetr As DataColumn
        Private dcImpEst As DataColumn
        Private dcRipDaRH_Ires As DataColumn
        Private dcRedDich_Ires As DataColumn
        Private dcRedMin_Ires As DataColumn
        Private dcCodCom As DataColumn
        Private dcComRes As DataColumn
        Private dcProRes As DataColumn
        Private dcIndRes As DataColumn
        Private dcCapRes As DataColumn
        Private dcBarStudi As DataColumn
        Private dcBarAgevZFU As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region "   Costruttori"

        Friend Sub New()
            MyBase.New("760_111")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento= 0
            ProgramNs ="lannodor"
            
        End Sub
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento= 0
            ProgramNs ="lannodor"
        End Sub

#End Region

#Region "   Inizializzazione variabili"
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCodFis = MyBase.Columns("CodFis")
            dcCalc_H = MyBase.Columns("Calc_H")
            dcRagSoc = MyBase.Columns("RagSoc")
            dcCodifNew = MyBase.Columns("CodifNew")
            dcTipo = MyBase.Columns("Tipo")
            dcRedIrp = MyBase.Columns("RedIrp")
            dcAli = MyBase.Columns("Ali")
            dcPerdite = MyBase.Columns("Perdite")
            dcReddTerr = MyBase.Columns("ReddTerr")
            dcCodAna = MyBase.Columns("CodAna")
            dcDatVarAna = MyBase.Columns("DatVarAna")
            dcOraVarAna = MyBase.Columns("OraVarAna")
            dcDatVarCarR = MyBase.Columns("DatVarCarR")
            dcOraVarCarR = MyBase.Columns("OraVarCarR")
            dcPartNoAnag = MyBase.Columns("PartNoAnag")
            dcRedDich = MyBase.Columns("RedDich")
            dcRedMin = MyBase.Columns("RedMin")
            dcRitDich = MyBase.Columns("RitDich")
            dcCreDich = MyBase.Columns("CreDich")
            dcCreOrd = MyBase.Columns("CreOrd")
            dcOneDetr = MyBase.Columns("OneDetr")
            dcImpEst = MyBase.Columns("ImpEst")
            dcRipDaRH_Ires = MyBase.Columns("RipDaRH_Ires")
            dcRedDich_Ires = MyBase.Columns("RedDich_Ires")
            dcRedMin_Ires = MyBase.Columns("RedMin_Ires")
            dcCodCom = MyBase.Columns("CodCom")
            dcComRes = MyBase.Columns("ComRes")
            dcProRes = MyBase.Columns("ProRes")
            dcIndRes = MyBase.Columns("IndRes")
            dcCapRes = MyBase.Columns("CapRes")
            dcBarStudi = MyBase.Columns("BarStudi")
            dcBarAgevZFU = MyBase.Columns("BarAgevZFU")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
#End Region

#Region "   InitClass"

        Private Sub InitClass()

            '*** Creo le colonne
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, MappingType.Element)
            dcCodFis.MaxLength = 16
            dcCodFis.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodFis)
            dcCalc_H = New DataColumn("Calc_H", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCalc_H)
            dcRagSoc = New DataColumn("RagSoc", GetType(System.String), Nothing, MappingType.Element)
            dcRagSoc.MaxLength = 35
            MyBase.Columns.Add(dcRagSoc)
            dcCodifNew = New DataColumn("CodifNew", GetType(System.String), Nothing, MappingType.Element)
            dcCodifNew.MaxLength = 6
            MyBase.Columns.Add(dcCodifNew)
            dcTipo = New DataColumn("Tipo", GetType(System.String), Nothing, MappingType.Element)
            dcTipo.MaxLength = 1
            MyBase.Columns.Add(dcTipo)
            dcRedIrp = New DataColumn("RedIrp", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcRedIrp)
            dcAli = New DataColumn("Ali", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcAli)
            dcPerdite = New DataColumn("Perdite", GetType(System.String), Nothing, MappingType.Element)
            dcPerdite.MaxLength = 1
            MyBase.Columns.Add(dcPerdite)
            dcReddTerr = New DataColumn("ReddTerr", GetType(System.String), Nothing, MappingType.Element)
            dcReddTerr.MaxLength = 1
            MyBase.Columns.Add(dcReddTerr)
            dcCodAna = New DataColumn("CodAna", GetType(System.String), Nothing, MappingType.Element)
            dcCodAna.MaxLength = 12
            MyBase.Columns.Add(dcCodAna)
            dcDatVarAna = New DataColumn("DatVarAna", GetType(System.String), Nothing, MappingType.Element)
            dcDatVarAna.MaxLength = 8
            MyBase.Columns.Add(dcDatVarAna)
            dcOraVarAna = New DataColumn("OraVarAna", GetType(System.String), Nothing, MappingType.Element)
            dcOraVarAna.MaxLength = 6
            MyBase.Columns.Add(dcOraVarAna)
            dcDatVarCarR = New DataColumn("DatVarCarR", GetType(System.String), Nothing, MappingType.Element)
            dcDatVarCarR.MaxLength = 8
            MyBase.Columns.Add(dcDatVarCarR)
            dcOraVarCarR = New DataColumn("OraVarCarR", GetType(System.String), Nothing, MappingType.Element)
            dcOraVarCarR.MaxLength = 6
            MyBase.Columns.Add(dcOraVarCarR)
            dcPartNoAnag = New DataColumn("PartNoAnag", GetType(System.String), Nothing, MappingType.Element)
            dcPartNoAnag.MaxLength = 1
            MyBase.Columns.Add(dcPartNoAnag)
            dcRedDich = New DataColumn("RedDich", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcRedDich)
            dcRedMin = New DataColumn("RedMin", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcRedMin)
            dcRitDich = New DataColumn("RitDich", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcRitDich)
            dcCreDich = New DataColumn("CreDich", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCreDich)
            dcCreOrd = New DataColumn("CreOrd", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCreOrd)
            dcOneDetr = New DataColumn("OneDetr", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcOneDetr)
            dcImpEst = New DataColumn("ImpEst", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcImpEst)
            dcRipDaRH_Ires = New DataColumn("RipDaRH_Ires", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcRipDaRH_Ires)
            dcRedDich_Ires = New DataColumn("RedDich_Ires", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcRedDich_Ires)
            dcRedMin_Ires = New DataColumn("RedMin_Ires", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcRedMin_Ires)
            dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, MappingType.Element)
            dcCodCom.MaxLength = 4
            MyBase.Columns.Add(dcCodCom)
            dcComRes = New DataColumn("ComRes", GetType(System.String), Nothing, MappingType.Element)
            dcComRes.MaxLength = 20
            MyBase.Columns.Add(dcComRes)
            dcProRes = New DataColumn("ProRes", GetType(System.String), Nothing, MappingType.Element)
            dcProRes.MaxLength = 2
            MyBase.Columns.Add(dcProRes)
            dcIndRes = New DataColumn("IndRes", GetType(System.String), Nothing, MappingType.Element)
            dcIndRes.MaxLength = 28
            MyBase.Columns.Add(dcIndRes)
            dcCapRes = New DataColumn("CapRes", GetType(System.String), Nothing, MappingType.Element)
            dcCapRes.MaxLength = 5
            MyBase.Columns.Add(dcCapRes)
            dcBarStudi = New DataColumn("BarStudi", GetType(System.String), Nothing, MappingType.Element)
            dcBarStudi.MaxLength = 1
            MyBase.Columns.Add(dcBarStudi)
            dcBarAgevZFU = New DataColumn("BarAgevZFU", GetType(System.String), Nothing, MappingType.Element)
            dcBarAgevZFU.MaxLength = 1
            MyBase.Columns.Add(dcBarAgevZFU)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            '*** Creo i vincoli
            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_111", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub

#End Region

#Region "   Proprieta' delle colonne"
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
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property
        Public ReadOnly Property Calc_HColumn() As DataColumn
            Get
                Return dcCalc_H
            End Get
        End Property
        Public ReadOnly Property RagSocColumn() As DataColumn
            Get
                Return dcRagSoc
            End Get
        End Property
        Public ReadOnly Property CodifNewColumn() As DataColumn
            Get
                Return dcCodifNew
            End Get
        End Property
        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return dcTipo
            End Get
        End Property
        Public ReadOnly Property RedIrpColumn() As DataColumn
            Get
                Return dcRedIrp
            End Get
        End Property
        Public ReadOnly Property AliColumn() As DataColumn
            Get
                Return dcAli
            End Get
        End Property
        Public ReadOnly Property PerditeColumn() As DataColumn
            Get
                Return dcPerdite
            End Get
        End Property
        Public ReadOnly Property ReddTerrColumn() As DataColumn
            Get
                Return dcReddTerr
            End Get
        End Property
        Public ReadOnly Property CodAnaColumn() As DataColumn
            Get
                Return dcCodAna
            End Get
        End Property
        Public ReadOnly Property DatVarAnaColumn() As DataColumn
            Get
                Return dcDatVarAna
            End Get
        End Property
        Public ReadOnly Property OraVarAnaColumn() As DataColumn
            Get
                Return dcOraVarAna
            End Get
        End Property
        Public ReadOnly Property DatVarCarRColumn() As DataColumn
            Get
                Return dcDatVarCarR
            End Get
        End Property
        Public ReadOnly Property OraVarCarRColumn() As DataColumn
            Get
                Return dcOraVarCarR
            End Get
        End Property
        Public ReadOnly Property PartNoAnagColumn() As DataColumn
            Get
                Return dcPartNoAnag
            End Get
        End Property
        Public ReadOnly Property RedDichColumn() As DataColumn
            Get
                Return dcRedDich
            End Get
        End Property
        Public ReadOnly Property RedMinColumn() As DataColumn
            Get
                Return dcRedMin
            End Get
        End Property
        Public ReadOnly Property RitDichColumn() As DataColumn
            Get
                Return dcRitDich
            End Get
        End Property
        Public ReadOnly Property CreDichColumn() As DataColumn
            Get
                Return dcCreDich
            End Get
        End Property
        Public ReadOnly Property CreOrdColumn() As DataColumn
            Get
                Return dcCreOrd
            End Get
        End Property
        Public ReadOnly Property OneDetrColumn() As DataColumn
            Get
                Return dcOneDetr
            End Get
        End Property
        Public ReadOnly Property ImpEstColumn() As DataColumn
            Get
                Return dcImpEst
            End Get
        End Property
        Public ReadOnly Property RipDaRH_IresColumn() As DataColumn
            Get
                Return dcRipDaRH_Ires
            End Get
        End Property
        Public ReadOnly Property RedDich_IresColumn() As DataColumn
            Get
                Return dcRedDich_Ires
            End Get
        End Property
        Public ReadOnly Property RedMin_IresColumn() As DataColumn
            Get
                Return dcRedMin_Ires
            End Get
        End Property
        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return dcCodCom
            End Get
        End Property
        Public ReadOnly Property ComResColumn() As DataColumn
            Get
                Return dcComRes
            End Get
        End Property
        Public ReadOnly Property ProResColumn() As DataColumn
            Get
                Return dcProRes
            End Get
        End Property
        Public ReadOnly Property IndResColumn() As DataColumn
            Get
                Return dcIndRes
            End Get
        End Property
        Public ReadOnly Property CapResColumn() As DataColumn
            Get
                Return dcCapRes
            End Get
        End Property
        Public ReadOnly Property BarStudiColumn() As DataColumn
            Get
                Return dcBarStudi
            End Get
        End Property
        Public ReadOnly Property BarAgevZFUColumn() As DataColumn
            Get
                Return dcBarAgevZFU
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
#End Region

#Region "   Proprieta' delle tabelle associate"

#End Region

#Region "   Classes role"

#End Region

#Region "   Proprieta'"
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_111Row
            Get
                Return CType(Rows(index), _760_111Row)
            End Get
        End Property
#End Region

#Region "   Clone"
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_111DataTable = CType(MyBase.Clone, _760_111DataTable)
            cln.InitVars()
            Return cln
        End Function
#End Region

#Region "   New"
        Public Function New_760_111Row() As _760_111Row
            Return CType(NewRow(), _760_111Row)
        End Function
#End Region

#Region "   Remove"
        Public Sub Remove_760_111Row(ByVal row As _760_111Row)
            Rows.Remove(row)
        End Sub
#End Region

#Region "   Add"
        Public Sub Add_760_111Row(ByVal row As _760_111Row)
            Rows.Add(row)
        End Sub
#End Region

#Region "   GetEnumerator"
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function
#End Region

#Region "   NewRowFromBuilder"
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_111Row(builder)
        End Function
#End Region

#Region "   GetRowType"
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_111Row)
        End Function
#End Region

#Region "   Funzioni di ricerca"
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_111Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_111Row)
        End Function
#End Region

#Region "   Procedure / Funzioni"

#End Region

    End Class

#End Region

#Region "_760_111Row"
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_111Row
        Inherits DataRowBase

#Region "   Costanti"

#End Region

#Region "   Definizione delle variabili"
        Private dt760_111 As _760_111DataTable

#End Region

#Region "   Costruttori"
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_111 = CType(Table, _760_111DataTable)

        End Sub

#End Region

#Region "   Proprieta'"

        Public Property FLAG() As System.String
            Get
                Return GetFieldString(Me(dt760_111.FLAGColumn), dt760_111.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.FLAGColumn), Value, dt760_111.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt760_111.DatVarColumn), dt760_111.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.DatVarColumn), Value, dt760_111.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt760_111.OraVarColumn), dt760_111.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.OraVarColumn), Value, dt760_111.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dt760_111.FlagEditColumn), dt760_111.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.FlagEditColumn), Value, dt760_111.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return GetFieldString(Me(dt760_111.ChiavePadreDicColumn), dt760_111.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.ChiavePadreDicColumn), Value, dt760_111.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_111.ChiavePadreCustomColumn), dt760_111.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.ChiavePadreCustomColumn), Value, dt760_111.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_111.ChiaveCustomColumn), dt760_111.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.ChiaveCustomColumn), Value, dt760_111.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As System.String
            Get
                Return GetFieldString(Me(dt760_111.CodFisColumn), dt760_111.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.CodFisColumn), Value, dt760_111.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_H() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_111.Calc_HColumn), dt760_111.Calc_HColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dt760_111.Calc_HColumn), Value, dt760_111.Calc_HColumn.ColumnName)
            End Set
        End Property

        Public Property RagSoc() As System.String
            Get
                Return GetFieldString(Me(dt760_111.RagSocColumn), dt760_111.RagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.RagSocColumn), Value, dt760_111.RagSocColumn.ColumnName)
            End Set
        End Property

        Public Property CodifNew() As System.String
            Get
                Return GetFieldString(Me(dt760_111.CodifNewColumn), dt760_111.CodifNewColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.CodifNewColumn), Value, dt760_111.CodifNewColumn.ColumnName)
            End Set
        End Property

        Public Property Tipo() As System.String
            Get
                Return GetFieldString(Me(dt760_111.TipoColumn), dt760_111.TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                If Value IsNot Nothing AndAlso Not (" |1|2|5|6").Split("|"c).Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_111", Value.ToString))
                Else
                    SetField(Me(dt760_111.TipoColumn), Value, dt760_111.TipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property RedIrp() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.RedIrpColumn), dt760_111.RedIrpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_111.RedIrpColumn), Value, dt760_111.RedIrpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedIrp(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.RedIrpColumn), dt760_111.RedIrpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ali() As System.Decimal
            Get
                Return GetFieldDec(Me(dt760_111.AliColumn), dt760_111.AliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt760_111.AliColumn), Value, dt760_111.AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ali(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt760_111.AliColumn), dt760_111.AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Perdite() As System.String
            Get
                Return GetFieldString(Me(dt760_111.PerditeColumn), dt760_111.PerditeColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.PerditeColumn), Value, dt760_111.PerditeColumn.ColumnName)
            End Set
        End Property

        Public Property ReddTerr() As System.String
            Get
                Return GetFieldString(Me(dt760_111.ReddTerrColumn), dt760_111.ReddTerrColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.ReddTerrColumn), Value, dt760_111.ReddTerrColumn.ColumnName)
            End Set
        End Property

        Public Property CodAna() As System.String
            Get
                Return GetFieldString(Me(dt760_111.CodAnaColumn), dt760_111.CodAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.CodAnaColumn), Value, dt760_111.CodAnaColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarAna() As System.String
            Get
                Return GetFieldString(Me(dt760_111.DatVarAnaColumn), dt760_111.DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.DatVarAnaColumn), Value, dt760_111.DatVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarAna() As System.String
            Get
                Return GetFieldString(Me(dt760_111.OraVarAnaColumn), dt760_111.OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.OraVarAnaColumn), Value, dt760_111.OraVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarCarR() As System.String
            Get
                Return GetFieldString(Me(dt760_111.DatVarCarRColumn), dt760_111.DatVarCarRColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.DatVarCarRColumn), Value, dt760_111.DatVarCarRColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarCarR() As System.String
            Get
                Return GetFieldString(Me(dt760_111.OraVarCarRColumn), dt760_111.OraVarCarRColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.OraVarCarRColumn), Value, dt760_111.OraVarCarRColumn.ColumnName)
            End Set
        End Property

        Public Property PartNoAnag() As System.String
            Get
                Return GetFieldString(Me(dt760_111.PartNoAnagColumn), dt760_111.PartNoAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.PartNoAnagColumn), Value, dt760_111.PartNoAnagColumn.ColumnName)
            End Set
        End Property

        Public Property RedDich() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.RedDichColumn), dt760_111.RedDichColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_111.RedDichColumn), Value, dt760_111.RedDichColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedDich(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.RedDichColumn), dt760_111.RedDichColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedMin() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.RedMinColumn), dt760_111.RedMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_111.RedMinColumn), Value, dt760_111.RedMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedMin(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.RedMinColumn), dt760_111.RedMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RitDich() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.RitDichColumn), dt760_111.RitDichColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_111.RitDichColumn), Value, dt760_111.RitDichColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitDich(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.RitDichColumn), dt760_111.RitDichColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreDich() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.CreDichColumn), dt760_111.CreDichColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_111.CreDichColumn), Value, dt760_111.CreDichColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreDich(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.CreDichColumn), dt760_111.CreDichColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreOrd() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.CreOrdColumn), dt760_111.CreOrdColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_111.CreOrdColumn), Value, dt760_111.CreOrdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreOrd(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.CreOrdColumn), dt760_111.CreOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OneDetr() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.OneDetrColumn), dt760_111.OneDetrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_111.OneDetrColumn), Value, dt760_111.OneDetrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property OneDetr(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.OneDetrColumn), dt760_111.OneDetrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEst() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.ImpEstColumn), dt760_111.ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_111.ImpEstColumn), Value, dt760_111.ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.ImpEstColumn), dt760_111.ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RipDaRH_Ires() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_111.RipDaRH_IresColumn), dt760_111.RipDaRH_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                If Not ("0|1").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipDaRH_Ires della tabella 760_111", Value.ToString))
                Else
                    SetField(Me(dt760_111.RipDaRH_IresColumn), Value, dt760_111.RipDaRH_IresColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property RedDich_Ires() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.RedDich_IresColumn), dt760_111.RedDich_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_111.RedDich_IresColumn), Value, dt760_111.RedDich_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedDich_Ires(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.RedDich_IresColumn), dt760_111.RedDich_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RedMin_Ires() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.RedMin_IresColumn), dt760_111.RedMin_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_111.RedMin_IresColumn), Value, dt760_111.RedMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RedMin_Ires(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_111.RedMin_IresColumn), dt760_111.RedMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodCom() As System.String
            Get
                Return GetFieldString(Me(dt760_111.CodComColumn), dt760_111.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.CodComColumn), Value, dt760_111.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property ComRes() As System.String
            Get
                Return GetFieldString(Me(dt760_111.ComResColumn), dt760_111.ComResColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.ComResColumn), Value, dt760_111.ComResColumn.ColumnName)
            End Set
        End Property

        Public Property ProRes() As System.String
            Get
                Return GetFieldString(Me(dt760_111.ProResColumn), dt760_111.ProResColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.ProResColumn), Value, dt760_111.ProResColumn.ColumnName)
            End Set
        End Property

        Public Property IndRes() As System.String
            Get
                Return GetFieldString(Me(dt760_111.IndResColumn), dt760_111.IndResColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.IndResColumn), Value, dt760_111.IndResColumn.ColumnName)
            End Set
        End Property

        Public Property CapRes() As System.String
            Get
                Return GetFieldString(Me(dt760_111.CapResColumn), dt760_111.CapResColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.CapResColumn), Value, dt760_111.CapResColumn.ColumnName)
            End Set
        End Property

        Public Property BarStudi() As System.String
            Get
                Return GetFieldString(Me(dt760_111.BarStudiColumn), dt760_111.BarStudiColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.BarStudiColumn), Value, dt760_111.BarStudiColumn.ColumnName)
            End Set
        End Property

        Public Property BarAgevZFU() As System.String
            Get
                Return GetFieldString(Me(dt760_111.BarAgevZFUColumn), dt760_111.BarAgevZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.BarAgevZFUColumn), Value, dt760_111.BarAgevZFUColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me(dt760_111.Sys_NumArcColumn), dt760_111.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_111.Sys_NumArcColumn), Value, dt760_111.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_111.Sys_IdentityColumn), dt760_111.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt760_111.Sys_IdentityColumn), Value, dt760_111.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_111.Sys_NumDicColumn), dt760_111.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt760_111.Sys_NumDicColumn), Value, dt760_111.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

#Region "   Classes Child"

#End Region

#Region "   Procedure"

#End Region

    End Class

#End Region

End Class
