Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_270
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Private dt760_270 As _760_270DataTable

    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
            If (Not (strSchema) Is Nothing) Then
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
                ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("760_270")) Is Nothing) Then
                    Me.Tables.Add(New _760_270DataTable(ds.Tables("760_270")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.EnforceConstraints = ds.EnforceConstraints

                Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                Me.InitClass
            End If

            Me.GetSerializationData(info, context)
        End Sub


        Friend Sub InitVars()
            Me.dt760_270 = CType(Me.Tables("760_270"), _760_270DataTable)
            If (Not (Me.dt760_270) Is Nothing) Then
                Me.dt760_270.InitVars
            End If
        End Sub

        Private Sub InitClass()
            Me.DataSetName = "ds760_270"
            Me.EnforceConstraints = True
            Me.dt760_270 = New _760_270DataTable
            Me.Tables.Add(Me.dt760_270)
        End Sub


        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return False
        End Function


        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return False
        End Function


        'utility function for finding datatable by type
        Public Function GetTabellaByType(ByVal objtype As System.Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase

            Dim tb As DataTable
            For Each tb In Me.Tables
                If Object.Equals(tb.GetType, objtype) Then
                    Return tb
                End If
            Next

            Return Nothing

        End Function


        Public ReadOnly Property _760_270() As _760_270DataTable
            Get
                Return Me.dt760_270
            End Get
        End Property


        Public Overrides Function Clone() As Global.System.Data.DataSet

            Dim cln As ds760_270 = CType(MyBase.Clone, ds760_270)
            cln.InitVars
            Return cln

        End Function

        'tables in ds760_270
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_270DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable

        Private dcFLAG As Global.System.Data.DataColumn
        Private dcDatVar As Global.System.Data.DataColumn
        Private dcOraVar As Global.System.Data.DataColumn
        Private dcFlagEdit As Global.System.Data.DataColumn
        Private dcChiavePadre As Global.System.Data.DataColumn
        Private dcChiaveCustom As Global.System.Data.DataColumn
        Private dcCalc_CC As Global.System.Data.DataColumn
        Private dcTotSezI_Imp As Global.System.Data.DataColumn
        Private dcTotSezI_CN As Global.System.Data.DataColumn
        Private dcTotSezI_F24 As Global.System.Data.DataColumn
        Private dcNumSezI As Global.System.Data.DataColumn
        Private dcTotSezII_Imp As Global.System.Data.DataColumn
        Private dcTotSezII_F24 As Global.System.Data.DataColumn
        Private dcNumSezII As Global.System.Data.DataColumn
        Private dcCC11Residuo As Global.System.Data.DataColumn
        Private dcCC11Importo As Global.System.Data.DataColumn
        Private dcCC11CompF24 As Global.System.Data.DataColumn
        Private dcCC11Differenza As Global.System.Data.DataColumn
        Private dcSys_NumArc As Global.System.Data.DataColumn
        Private dcSys_Identity As Global.System.Data.DataColumn
        Private dcSys_NumDic As Global.System.Data.DataColumn

        Friend Sub New()
            MyBase.New("760_270")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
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
            Me.dcCalc_CC = MyBase.Columns("Calc_CC")
            Me.dcTotSezI_Imp = MyBase.Columns("TotSezI_Imp")
            Me.dcTotSezI_CN = MyBase.Columns("TotSezI_CN")
            Me.dcTotSezI_F24 = MyBase.Columns("TotSezI_F24")
            Me.dcNumSezI = MyBase.Columns("NumSezI")
            Me.dcTotSezII_Imp = MyBase.Columns("TotSezII_Imp")
            Me.dcTotSezII_F24 = MyBase.Columns("TotSezII_F24")
            Me.dcNumSezII = MyBase.Columns("NumSezII")
            Me.dcCC11Residuo = MyBase.Columns("CC11Residuo")
            Me.dcCC11Importo = MyBase.Columns("CC11Importo")
            Me.dcCC11CompF24 = MyBase.Columns("CC11CompF24")
            Me.dcCC11Differenza = MyBase.Columns("CC11Differenza")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            'init class
            ' FLAG
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            'end FLAG
            ' DatVar
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            'end DatVar
            ' OraVar
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            'end OraVar
            ' FlagEdit
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            'end FlagEdit
            ' ChiavePadre 
            Me.dcChiavePadre = New Global.System.Data.DataColumn("ChiavePadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            'end ChiavePadre
            ' ChiaveCustom 
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            'end ChiaveCustom
            ' Calc_CC 
            Me.dcCalc_CC = New Global.System.Data.DataColumn("Calc_CC", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_CC)
            'end Calc_CC
            ' TotSezI_Imp 
            Me.dcTotSezI_Imp = New Global.System.Data.DataColumn("TotSezI_Imp", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotSezI_Imp)
            'end TotSezI_Imp
            ' TotSezI_CN 
            Me.dcTotSezI_CN = New Global.System.Data.DataColumn("TotSezI_CN", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotSezI_CN)
            'end TotSezI_CN
            ' TotSezI_F24 
            Me.dcTotSezI_F24 = New Global.System.Data.DataColumn("TotSezI_F24", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotSezI_F24)
            'end TotSezI_F24
            ' NumSezI 
            Me.dcNumSezI = New Global.System.Data.DataColumn("NumSezI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumSezI)
            'end NumSezI
            ' TotSezII_Imp 
            Me.dcTotSezII_Imp = New Global.System.Data.DataColumn("TotSezII_Imp", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotSezII_Imp)
            'end TotSezII_Imp
            ' TotSezII_F24 
            Me.dcTotSezII_F24 = New Global.System.Data.DataColumn("TotSezII_F24", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTotSezII_F24)
            'end TotSezII_F24
            ' NumSezII 
            Me.dcNumSezII = New Global.System.Data.DataColumn("NumSezII", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumSezII)
            'end NumSezII
            ' CC11Residuo 
            Me.dcCC11Residuo = New Global.System.Data.DataColumn("CC11Residuo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCC11Residuo)
            'end CC11Residuo
            ' CC11Importo 
            Me.dcCC11Importo = New Global.System.Data.DataColumn("CC11Importo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCC11Importo)
            'end CC11Importo
            ' CC11CompF24 
            Me.dcCC11CompF24 = New Global.System.Data.DataColumn("CC11CompF24", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCC11CompF24)
            'end CC11CompF24
            ' CC11Differenza 
            Me.dcCC11Differenza = New Global.System.Data.DataColumn("CC11Differenza", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCC11Differenza)
            'end CC11Differenza
            ' Sys_NumArc 
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            'end Sys_NumArc
            ' Sys_Identity 
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            'end Sys_Identity
            ' Sys_NumDic 
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            'end Sys_NumDic
            'End Of Init Class
            ' Create Constraints, if any
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc760_270", New Global.System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, True))
        End Sub

        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property


        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property


        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property


        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property


        Public ReadOnly Property ChiavePadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property


        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property


        Public ReadOnly Property Calc_CCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalc_CC
            End Get
        End Property


        Public ReadOnly Property TotSezI_ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSezI_Imp
            End Get
        End Property


        Public ReadOnly Property TotSezI_CNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSezI_CN
            End Get
        End Property


        Public ReadOnly Property TotSezI_F24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSezI_F24
            End Get
        End Property


        Public ReadOnly Property NumSezIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumSezI
            End Get
        End Property


        Public ReadOnly Property TotSezII_ImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSezII_Imp
            End Get
        End Property


        Public ReadOnly Property TotSezII_F24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSezII_F24
            End Get
        End Property


        Public ReadOnly Property NumSezIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcNumSezII
            End Get
        End Property


        Public ReadOnly Property CC11ResiduoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCC11Residuo
            End Get
        End Property


        Public ReadOnly Property CC11ImportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCC11Importo
            End Get
        End Property


        Public ReadOnly Property CC11CompF24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCC11CompF24
            End Get
        End Property


        Public ReadOnly Property CC11DifferenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCC11Differenza
            End Get
        End Property


        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property


        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property


        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property


        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_270Row
            Get
                Return CType(Me.Rows(index), _760_270Row)
            End Get
        End Property


        Public Overrides Function Clone() As Global.System.Data.DataTable

            Dim cln As _760_270DataTable = CType(MyBase.Clone, _760_270DataTable)
            cln.InitVars
            Return cln

        End Function

        Public Function New_760_270Row() As _760_270Row
            Return CType(Me.NewRow, _760_270Row)
        End Function

        Public Sub Remove_760_270Row(ByVal row As _760_270Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_270Row(ByVal row As _760_270Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function


        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _760_270Row(builder)
        End Function


        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_760_270Row)
        End Function

        'PK finder Methods
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_270Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_270Row)
        End Function

    End Class


        'rows in _760_270DataTable
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_270Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_270 As _760_270DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_270 = CType(Me.Table, _760_270DataTable)
        End Sub

        ' FLAG
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_270.FLAGColumn), Me.dt760_270.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_270.FLAGColumn), value, Me.dt760_270.FLAGColumn.ColumnName)
            End Set
        End Property
        'end FLAG

        ' DatVar
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_270.DatVarColumn), Me.dt760_270.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_270.DatVarColumn), value, Me.dt760_270.DatVarColumn.ColumnName)
            End Set
        End Property
        'end DatVar

        ' OraVar
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_270.OraVarColumn), Me.dt760_270.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_270.OraVarColumn), value, Me.dt760_270.OraVarColumn.ColumnName)
            End Set
        End Property
        'end OraVar

        ' FlagEdit
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_270.FlagEditColumn), Me.dt760_270.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_270.FlagEditColumn), value, Me.dt760_270.FlagEditColumn.ColumnName)
            End Set
        End Property
        'end FlagEdit

        ' ChiavePadre
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_270.ChiavePadreColumn), Me.dt760_270.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_270.ChiavePadreColumn), value, Me.dt760_270.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        'end ChiavePadre

        ' ChiaveCustom
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_270.ChiaveCustomColumn), Me.dt760_270.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_270.ChiaveCustomColumn), value, Me.dt760_270.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        'end ChiaveCustom

        ' Calc_CC
        Public Property Calc_CC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_270.Calc_CCColumn), Me.dt760_270.Calc_CCColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1".Contains(value.ToString)) Then
                    Global.Microsoft.VisualBasic.MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_CC della tabella 760_270", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_270.Calc_CCColumn), value, Me.dt760_270.Calc_CCColumn.ColumnName)
                End If
            End Set
        End Property
        'end Calc_CC

        ' TotSezI_Imp
        Public Property TotSezI_Imp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.TotSezI_ImpColumn), Me.dt760_270.TotSezI_ImpColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_270.TotSezI_ImpColumn), value, Me.dt760_270.TotSezI_ImpColumn.ColumnName)
            End Set
        End Property

        '10.11.16 aggiunto overload funzione con parametro bool negative
    Public ReadOnly Property TotSezI_Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.TotSezI_ImpColumn), Me.dt760_270.TotSezI_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        'end TotSezI_Imp

        ' TotSezI_CN
        Public Property TotSezI_CN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.TotSezI_CNColumn), Me.dt760_270.TotSezI_CNColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_270.TotSezI_CNColumn), value, Me.dt760_270.TotSezI_CNColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotSezI_CN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.TotSezI_CNColumn), Me.dt760_270.TotSezI_CNColumn.ColumnName, bolNegative)
            End Get
        End Property
        'end TotSezI_CN

        ' TotSezI_F24
        Public Property TotSezI_F24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.TotSezI_F24Column), Me.dt760_270.TotSezI_F24Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_270.TotSezI_F24Column), value, Me.dt760_270.TotSezI_F24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotSezI_F24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.TotSezI_F24Column), Me.dt760_270.TotSezI_F24Column.ColumnName, bolNegative)
            End Get
        End Property
        'end TotSezI_F24

        ' NumSezI
        Public Property NumSezI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_270.NumSezIColumn), Me.dt760_270.NumSezIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_270.NumSezIColumn), value, Me.dt760_270.NumSezIColumn.ColumnName)
            End Set
        End Property
        'end NumSezI

        ' TotSezII_Imp
        Public Property TotSezII_Imp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.TotSezII_ImpColumn), Me.dt760_270.TotSezII_ImpColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_270.TotSezII_ImpColumn), value, Me.dt760_270.TotSezII_ImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotSezII_Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.TotSezII_ImpColumn), Me.dt760_270.TotSezII_ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        'end TotSezII_Imp

        ' TotSezII_F24
        Public Property TotSezII_F24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.TotSezII_F24Column), Me.dt760_270.TotSezII_F24Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_270.TotSezII_F24Column), value, Me.dt760_270.TotSezII_F24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotSezII_F24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.TotSezII_F24Column), Me.dt760_270.TotSezII_F24Column.ColumnName, bolNegative)
            End Get
        End Property
        'end TotSezII_F24

        ' NumSezII
        Public Property NumSezII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_270.NumSezIIColumn), Me.dt760_270.NumSezIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_270.NumSezIIColumn), value, Me.dt760_270.NumSezIIColumn.ColumnName)
            End Set
        End Property
        'end NumSezII

        ' CC11Residuo
        Public Property CC11Residuo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.CC11ResiduoColumn), Me.dt760_270.CC11ResiduoColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_270.CC11ResiduoColumn), value, Me.dt760_270.CC11ResiduoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CC11Residuo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.CC11ResiduoColumn), Me.dt760_270.CC11ResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property
        'end CC11Residuo

        ' CC11Importo
        Public Property CC11Importo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.CC11ImportoColumn), Me.dt760_270.CC11ImportoColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_270.CC11ImportoColumn), value, Me.dt760_270.CC11ImportoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CC11Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.CC11ImportoColumn), Me.dt760_270.CC11ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        'end CC11Importo

        ' CC11CompF24
        Public Property CC11CompF24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.CC11CompF24Column), Me.dt760_270.CC11CompF24Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_270.CC11CompF24Column), value, Me.dt760_270.CC11CompF24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CC11CompF24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.CC11CompF24Column), Me.dt760_270.CC11CompF24Column.ColumnName, bolNegative)
            End Get
        End Property
        'end CC11CompF24

        ' CC11Differenza
        Public Property CC11Differenza() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.CC11DifferenzaColumn), Me.dt760_270.CC11DifferenzaColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_270.CC11DifferenzaColumn), value, Me.dt760_270.CC11DifferenzaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CC11Differenza(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_270.CC11DifferenzaColumn), Me.dt760_270.CC11DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property
        'end CC11Differenza

        ' Sys_NumArc
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_270.Sys_NumArcColumn), Me.dt760_270.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_270.Sys_NumArcColumn), value, Me.dt760_270.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        'end Sys_NumArc

        ' Sys_Identity
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_270.Sys_IdentityColumn), Me.dt760_270.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt760_270.Sys_IdentityColumn), value, Me.dt760_270.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        'end Sys_Identity

        ' Sys_NumDic
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_270.Sys_NumDicColumn), Me.dt760_270.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt760_270.Sys_NumDicColumn), value, Me.dt760_270.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        'end Sys_NumDic

    End Class

    End Class
