Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_081
    Inherits DataSetBase

    Private dt760_081 As _760_081DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' 
        ' read the Xml schema information from the serialization stream, if bridator present
        ' 
        Dim xmlSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If xmlSchema IsNot Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(xmlSchema)))
            If (Not (ds.Tables("760_081")) Is Nothing) Then _
                Me.Tables.Add(New _760_081DataTable(ds.Tables("760_081")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            Me.Merge(ds, False, MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dt760_081 = CType(Me.Tables("760_081"), _760_081DataTable)
        If (Not (dt760_081) Is Nothing) Then _
            dt760_081.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_081"

        Me.EnforceConstraints = True
        ' 
        ' create the object-based tables
        ' 
        dt760_081 = New _760_081DataTable()
        Me.Tables.Add(dt760_081)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each dt As DataTable In Tables
            If dt.GetType Is objtype Then
                Return dt
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_081() As _760_081DataTable
        Get
            Return dt760_081
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim ds As ds760_081 = CType(MyBase.Clone, ds760_081)
        ds.InitVars()
        Return ds
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_081DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcCodFis As DataColumn
        Private dcDenominazione As DataColumn
        Private dcCodAna As DataColumn
        Private dcDatVarAna As DataColumn
        Private dcOraVarAna As DataColumn
        Private dcNumACFiglio As DataColumn
        Private dcAC2_CodCom As DataColumn
        Private dcAC2_FlagLoc As DataColumn
        Private dcAC2_Comune As DataColumn
        Private dcAC2_TerUrb As DataColumn
        Private dcAC2_UrbCom As DataColumn
        Private dcAC2_Foglio As DataColumn
        Private dcAC2_PartC1 As DataColumn
        Private dcAC2_PartC2 As DataColumn
        Private dcAC2_SubAlt As DataColumn
        Private dcAC3_AccData As DataColumn
        Private dcAC3_AccNum As DataColumn
        Private dcAC3_AccCodPro As DataColumn
        Private dcAC3_AccDesPro As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            MyBase.New("760_081")
            InitClass()
            ' 
            ' nome del database 
            ' 
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            ' 
            ' nome del database 
            ' 
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcKeyCodFis = Columns("KeyCodFis")
            dcCodFis = Columns("CodFis")
            dcDenominazione = Columns("Denominazione")
            dcCodAna = Columns("CodAna")
            dcDatVarAna = Columns("DatVarAna")
            dcOraVarAna = Columns("OraVarAna")
            dcNumACFiglio = Columns("NumACFiglio")
            dcAC2_CodCom = Columns("AC2_CodCom")
            dcAC2_FlagLoc = Columns("AC2_FlagLoc")
            dcAC2_Comune = Columns("AC2_Comune")
            dcAC2_TerUrb = Columns("AC2_TerUrb")
            dcAC2_UrbCom = Columns("AC2_UrbCom")
            dcAC2_Foglio = Columns("AC2_Foglio")
            dcAC2_PartC1 = Columns("AC2_PartC1")
            dcAC2_PartC2 = Columns("AC2_PartC2")
            dcAC2_SubAlt = Columns("AC2_SubAlt")
            dcAC3_AccData = Columns("AC3_AccData")
            dcAC3_AccNum = Columns("AC3_AccNum")
            dcAC3_AccCodPro = Columns("AC3_AccCodPro")
            dcAC3_AccDesPro = Columns("AC3_AccDesPro")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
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
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)
            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyCodFis.MaxLength = 16
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyCodFis)
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            Columns.Add(dcCodFis)
            dcDenominazione = New DataColumn("Denominazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDenominazione.MaxLength = 40
            dcDenominazione.ExtendedProperties.Add("PK", True)
            Columns.Add(dcDenominazione)
            dcCodAna = New DataColumn("CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAna.MaxLength = 12
            Columns.Add(dcCodAna)
            dcDatVarAna = New DataColumn("DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVarAna.MaxLength = 8
            Columns.Add(dcDatVarAna)
            dcOraVarAna = New DataColumn("OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVarAna.MaxLength = 6
            Columns.Add(dcOraVarAna)
            dcNumACFiglio = New DataColumn("NumACFiglio", GetType(System.Int16), nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumACFiglio)
            dcAC2_CodCom = New DataColumn("AC2_CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAC2_CodCom.MaxLength = 4
            Columns.Add(dcAC2_CodCom)
            dcAC2_FlagLoc = New DataColumn("AC2_FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAC2_FlagLoc.MaxLength = 1
            Columns.Add(dcAC2_FlagLoc)
            dcAC2_Comune = New DataColumn("AC2_Comune", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAC2_Comune.MaxLength = 35
            Columns.Add(dcAC2_Comune)
            dcAC2_TerUrb = New DataColumn("AC2_TerUrb", GetType(System.Int16), nothing, System.Data.MappingType.Element)
            Columns.Add(dcAC2_TerUrb)
            dcAC2_UrbCom = New DataColumn("AC2_UrbCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAC2_UrbCom.MaxLength = 3
            Columns.Add(dcAC2_UrbCom)
            dcAC2_Foglio = New DataColumn("AC2_Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAC2_Foglio.MaxLength = 4
            Columns.Add(dcAC2_Foglio)
            dcAC2_PartC1 = New DataColumn("AC2_PartC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAC2_PartC1.MaxLength = 5
            Columns.Add(dcAC2_PartC1)
            dcAC2_PartC2 = New DataColumn("AC2_PartC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAC2_PartC2.MaxLength = 4
            Columns.Add(dcAC2_PartC2)
            dcAC2_SubAlt = New DataColumn("AC2_SubAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAC2_SubAlt.MaxLength = 4
            Columns.Add(dcAC2_SubAlt)
            dcAC3_AccData = New DataColumn("AC3_AccData", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAC3_AccData.MaxLength = 8
            Columns.Add(dcAC3_AccData)
            dcAC3_AccNum = New DataColumn("AC3_AccNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAC3_AccNum.MaxLength = 9
            Columns.Add(dcAC3_AccNum)
            dcAC3_AccCodPro = New DataColumn("AC3_AccCodPro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAC3_AccCodPro.MaxLength = 2
            Columns.Add(dcAC3_AccCodPro)
            dcAC3_AccDesPro = New DataColumn("AC3_AccDesPro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAC3_AccDesPro.MaxLength = 28
            Columns.Add(dcAC3_AccDesPro)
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
            Constraints.Add(New UniqueConstraint("Uqc760_081", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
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

        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return dcKeyCodFis
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property DenominazioneColumn() As DataColumn
            Get
                Return dcDenominazione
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

        Public ReadOnly Property NumACFiglioColumn() As DataColumn
            Get
                Return dcNumACFiglio
            End Get
        End Property

        Public ReadOnly Property AC2_CodComColumn() As DataColumn
            Get
                Return dcAC2_CodCom
            End Get
        End Property

        Public ReadOnly Property AC2_FlagLocColumn() As DataColumn
            Get
                Return dcAC2_FlagLoc
            End Get
        End Property

        Public ReadOnly Property AC2_ComuneColumn() As DataColumn
            Get
                Return dcAC2_Comune
            End Get
        End Property

        Public ReadOnly Property AC2_TerUrbColumn() As DataColumn
            Get
                Return dcAC2_TerUrb
            End Get
        End Property

        Public ReadOnly Property AC2_UrbComColumn() As DataColumn
            Get
                Return dcAC2_UrbCom
            End Get
        End Property

        Public ReadOnly Property AC2_FoglioColumn() As DataColumn
            Get
                Return dcAC2_Foglio
            End Get
        End Property

        Public ReadOnly Property AC2_PartC1Column() As DataColumn
            Get
                Return dcAC2_PartC1
            End Get
        End Property

        Public ReadOnly Property AC2_PartC2Column() As DataColumn
            Get
                Return dcAC2_PartC2
            End Get
        End Property

        Public ReadOnly Property AC2_SubAltColumn() As DataColumn
            Get
                Return dcAC2_SubAlt
            End Get
        End Property

        Public ReadOnly Property AC3_AccDataColumn() As DataColumn
            Get
                Return dcAC3_AccData
            End Get
        End Property

        Public ReadOnly Property AC3_AccNumColumn() As DataColumn
            Get
                Return dcAC3_AccNum
            End Get
        End Property

        Public ReadOnly Property AC3_AccCodProColumn() As DataColumn
            Get
                Return dcAC3_AccCodPro
            End Get
        End Property

        Public ReadOnly Property AC3_AccDesProColumn() As DataColumn
            Get
                Return dcAC3_AccDesPro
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
                Return Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_081Row
            Get
                Return CType(Rows(index), _760_081Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim dt As _760_081DataTable = CType(MyBase.Clone, _760_081DataTable)
            dt.InitVars()
            Return dt
        End Function

        Public Function New_760_081Row() As _760_081Row
            Return CType(NewRow, _760_081Row)
        End Function

        Public Sub Remove_760_081Row(ByVal row As _760_081Row)
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_081Row(ByVal row As _760_081Row)
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_081Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_081Row)
        End Function

        Public Overloads Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_081Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _
                 _760_081Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_081Row
        Inherits DataRowBase

        Private dt760_081 As _760_081DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_081 = CType(Table, _760_081DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.FLAGColumn), dt760_081.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.FLAGColumn), value, dt760_081.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.DatVarColumn), dt760_081.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.DatVarColumn), value, dt760_081.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.OraVarColumn), dt760_081.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.OraVarColumn), value, dt760_081.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.FlagEditColumn), dt760_081.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.FlagEditColumn), value, dt760_081.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.ChiavePadreColumn), dt760_081.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.ChiavePadreColumn), value, dt760_081.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.ChiaveCustomColumn), dt760_081.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.ChiaveCustomColumn), value, dt760_081.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.ChiaveMovColumn), dt760_081.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.ChiaveMovColumn), value, dt760_081.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.KeyCodFisColumn), dt760_081.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.KeyCodFisColumn), value, dt760_081.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.CodFisColumn), dt760_081.CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.CodFisColumn), value, dt760_081.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Denominazione() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.DenominazioneColumn), dt760_081.DenominazioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.DenominazioneColumn), value, dt760_081.DenominazioneColumn.ColumnName)
            End Set
        End Property

        Public Property CodAna() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.CodAnaColumn), dt760_081.CodAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.CodAnaColumn), value, dt760_081.CodAnaColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarAna() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.DatVarAnaColumn), dt760_081.DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.DatVarAnaColumn), value, dt760_081.DatVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarAna() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.OraVarAnaColumn), dt760_081.OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.OraVarAnaColumn), value, dt760_081.OraVarAnaColumn.ColumnName)
            End Set
        End Property

        Public Property NumACFiglio() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_081.NumACFiglioColumn), dt760_081.NumACFiglioColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(dt760_081.NumACFiglioColumn), value, dt760_081.NumACFiglioColumn.ColumnName)
            End Set
        End Property

        Public Property AC2_CodCom() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.AC2_CodComColumn), dt760_081.AC2_CodComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.AC2_CodComColumn), value, dt760_081.AC2_CodComColumn.ColumnName)
            End Set
        End Property

        Public Property AC2_FlagLoc() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.AC2_FlagLocColumn), dt760_081.AC2_FlagLocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.AC2_FlagLocColumn), value, dt760_081.AC2_FlagLocColumn.ColumnName)
            End Set
        End Property

        Public Property AC2_Comune() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.AC2_ComuneColumn), dt760_081.AC2_ComuneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.AC2_ComuneColumn), value, dt760_081.AC2_ComuneColumn.ColumnName)
            End Set
        End Property

        Public Property AC2_TerUrb() As Short
            Get
                Return Me.GetFieldShort(Me.Item(dt760_081.AC2_TerUrbColumn), dt760_081.AC2_TerUrbColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not("0|1|2").Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AC2_TerUrb della tabella 760_081", value.ToString()))
                    Return
                End If
                Me.SetField(Me.Item(dt760_081.AC2_TerUrbColumn), value, dt760_081.AC2_TerUrbColumn.ColumnName)
            End Set
        End Property

        Public Property AC2_UrbCom() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.AC2_UrbComColumn), dt760_081.AC2_UrbComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.AC2_UrbComColumn), value, dt760_081.AC2_UrbComColumn.ColumnName)
            End Set
        End Property

        Public Property AC2_Foglio() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.AC2_FoglioColumn), dt760_081.AC2_FoglioColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.AC2_FoglioColumn), value, dt760_081.AC2_FoglioColumn.ColumnName)
            End Set
        End Property

        Public Property AC2_PartC1() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.AC2_PartC1Column), dt760_081.AC2_PartC1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.AC2_PartC1Column), value, dt760_081.AC2_PartC1Column.ColumnName)
            End Set
        End Property

        Public Property AC2_PartC2() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.AC2_PartC2Column), dt760_081.AC2_PartC2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.AC2_PartC2Column), value, dt760_081.AC2_PartC2Column.ColumnName)
            End Set
        End Property

        Public Property AC2_SubAlt() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.AC2_SubAltColumn), dt760_081.AC2_SubAltColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.AC2_SubAltColumn), value, dt760_081.AC2_SubAltColumn.ColumnName)
            End Set
        End Property

        Public Property AC3_AccData() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.AC3_AccDataColumn), dt760_081.AC3_AccDataColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.AC3_AccDataColumn), value, dt760_081.AC3_AccDataColumn.ColumnName)
            End Set
        End Property

        Public Property AC3_AccNum() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.AC3_AccNumColumn), dt760_081.AC3_AccNumColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.AC3_AccNumColumn), value, dt760_081.AC3_AccNumColumn.ColumnName)
            End Set
        End Property

        Public Property AC3_AccCodPro() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.AC3_AccCodProColumn), dt760_081.AC3_AccCodProColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.AC3_AccCodProColumn), value, dt760_081.AC3_AccCodProColumn.ColumnName)
            End Set
        End Property

        Public Property AC3_AccDesPro() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.AC3_AccDesProColumn), dt760_081.AC3_AccDesProColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.AC3_AccDesProColumn), value, dt760_081.AC3_AccDesProColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.Item(dt760_081.Sys_NumArcColumn), dt760_081.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(dt760_081.Sys_NumArcColumn), value, dt760_081.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(dt760_081.Sys_IdentityColumn), dt760_081.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me.Item(dt760_081.Sys_IdentityColumn), value, dt760_081.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me.Item(dt760_081.Sys_NumDicColumn), dt760_081.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me.Item(dt760_081.Sys_NumDicColumn), value, dt760_081.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
