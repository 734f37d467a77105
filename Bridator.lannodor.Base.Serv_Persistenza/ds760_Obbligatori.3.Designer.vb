Option Strict Off
Option Explicit On

Imports System
Imports System.Data

	
Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_005DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property S256c3Column() As System.Data.DataColumn
            Get
                Return Me.dcS256c3
            End Get
        End Property
        
        Public ReadOnly Property S256c4Column() As System.Data.DataColumn
            Get
                Return Me.dcS256c4
            End Get
        End Property
        
        Public ReadOnly Property S256c5Column() As System.Data.DataColumn
            Get
                Return Me.dcS256c5
            End Get
        End Property
        
        Public ReadOnly Property S261c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS261c1
            End Get
        End Property
        
        Public ReadOnly Property S261c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS261c2
            End Get
        End Property
        
        Public ReadOnly Property S262c1Column() As System.Data.DataColumn
            Get
                Return Me.dcS262c1
            End Get
        End Property
        
        Public ReadOnly Property S262c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS262c2
            End Get
        End Property
        
        Public ReadOnly Property S470c3Column() As System.Data.DataColumn
            Get
                Return Me.dcS470c3
            End Get
        End Property
        
        Public ReadOnly Property S493TotaleColumn() As System.Data.DataColumn
            Get
                Return Me.dcS493Totale
            End Get
        End Property
        
        Public ReadOnly Property S493RedditoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS493Reddito
            End Get
        End Property
        
        Public ReadOnly Property S291PerPrec3Column() As System.Data.DataColumn
            Get
                Return Me.dcS291PerPrec3
            End Get
        End Property
        
        Public ReadOnly Property S291PerPrec2Column() As System.Data.DataColumn
            Get
                Return Me.dcS291PerPrec2
            End Get
        End Property
        
        Public ReadOnly Property S291PerPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcS291PerPrec
            End Get
        End Property
        
        Public ReadOnly Property S291PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS291Periodo
            End Get
        End Property
        
        Public ReadOnly Property S293PerPrec3Column() As System.Data.DataColumn
            Get
                Return Me.dcS293PerPrec3
            End Get
        End Property
        
        Public ReadOnly Property S293PerPrec2Column() As System.Data.DataColumn
            Get
                Return Me.dcS293PerPrec2
            End Get
        End Property
        
        Public ReadOnly Property S293PerPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcS293PerPrec
            End Get
        End Property
        
        Public ReadOnly Property S293PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS293Periodo
            End Get
        End Property
        
        Public ReadOnly Property S295PerPrec3Column() As System.Data.DataColumn
            Get
                Return Me.dcS295PerPrec3
            End Get
        End Property
        
        Public ReadOnly Property S295PerPrec2Column() As System.Data.DataColumn
            Get
                Return Me.dcS295PerPrec2
            End Get
        End Property
        
        Public ReadOnly Property S295PerPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcS295PerPrec
            End Get
        End Property
        
        Public ReadOnly Property S295PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS295Periodo
            End Get
        End Property
        
        Public ReadOnly Property Calc_ZFUColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalc_ZFU
            End Get
        End Property
        
        Public ReadOnly Property PerdLimOrd_ProvColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdLimOrd_Prov
            End Get
        End Property
        
        Public ReadOnly Property PerdLimOrd_AccColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdLimOrd_Acc
            End Get
        End Property
        
        Public ReadOnly Property PerdPiena_ProvColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdPiena_Prov
            End Get
        End Property
        
        Public ReadOnly Property PerdPiena_c3Column() As System.Data.DataColumn
            Get
                Return Me.dcPerdPiena_c3
            End Get
        End Property
        
        Public ReadOnly Property PerdLimOrd_Prov_IRESColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdLimOrd_Prov_IRES
            End Get
        End Property
        
        Public ReadOnly Property PerdLimOrd_Acc_IRESColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdLimOrd_Acc_IRES
            End Get
        End Property
        
        Public ReadOnly Property PerdPiena_Prov_IRESColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdPiena_Prov_IRES
            End Get
        End Property
        
        Public ReadOnly Property PerdPiena_c3_IRESColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdPiena_c3_IRES
            End Get
        End Property
        
        Public ReadOnly Property UtPerditeColumn() As System.Data.DataColumn
            Get
                Return Me.dcUtPerdite
            End Get
        End Property
        
        Public ReadOnly Property PerdPrec_01Column() As System.Data.DataColumn
            Get
                Return Me.dcPerdPrec_01
            End Get
        End Property
        
        Public ReadOnly Property PerdPrec_02Column() As System.Data.DataColumn
            Get
                Return Me.dcPerdPrec_02
            End Get
        End Property
        
        Public ReadOnly Property G_1DaRGColumn() As System.Data.DataColumn
            Get
                Return Me.dcG_1DaRG
            End Get
        End Property
        
        Public ReadOnly Property G_1DaRG_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcG_1DaRG_Ires
            End Get
        End Property
        
        Public ReadOnly Property H_1DaRHSemplColumn() As System.Data.DataColumn
            Get
                Return Me.dcH_1DaRHSempl
            End Get
        End Property
        
        Public ReadOnly Property H_1DaRHSempl_IresColumn() As System.Data.DataColumn
            Get
                Return Me.dcH_1DaRHSempl_Ires
            End Get
        End Property
        
        Public ReadOnly Property S291c2Column() As System.Data.DataColumn
            Get
                Return Me.dcS291c2
            End Get
        End Property
        
        Public ReadOnly Property PerdPrec_V58_FlagColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdPrec_V58_Flag
            End Get
        End Property
        
        Public ReadOnly Property PerdPrec_V58Column() As System.Data.DataColumn
            Get
                Return Me.dcPerdPrec_V58
            End Get
        End Property
        
        Public ReadOnly Property PerdPrec_V59_FlagColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdPrec_V59_Flag
            End Get
        End Property
        
        Public ReadOnly Property PerdPrec_V59Column() As System.Data.DataColumn
            Get
                Return Me.dcPerdPrec_V59
            End Get
        End Property
        
        Public ReadOnly Property PerdLimitB_Ires_FlagColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdLimitB_Ires_Flag
            End Get
        End Property
        
        Public ReadOnly Property PerdPienaB_Ires_FlagColumn() As System.Data.DataColumn
            Get
                Return Me.dcPerdPienaB_Ires_Flag
            End Get
        End Property
        
        Public ReadOnly Property S46MisLimColumn() As System.Data.DataColumn
            Get
                Return Me.dcS46MisLim
            End Get
        End Property
        
        Public ReadOnly Property S46MisPienaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS46MisPiena
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_005Row
            Get
                Return CType(Me.Rows(index),_760_005Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln = CType(MyBase.Clone,_760_005DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_005Row() As _760_005Row
            Return CType(Me.NewRow,_760_005Row)
        End Function
        
        Public Sub Remove_760_005Row(ByVal row As _760_005Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_005Row(ByVal row As _760_005Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_005Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_005Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_005Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_760_005Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_005 As _760_005DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_005 = CType(Me.Table,_760_005DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_005.FLAGColumn), Me.dt760_005.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.FLAGColumn), value, Me.dt760_005.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_005.DatVarColumn), Me.dt760_005.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.DatVarColumn), value, Me.dt760_005.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_005.OraVarColumn), Me.dt760_005.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.OraVarColumn), value, Me.dt760_005.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_005.FlagEditColumn), Me.dt760_005.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.FlagEditColumn), value, Me.dt760_005.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_005.ChiavePadreColumn), Me.dt760_005.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.ChiavePadreColumn), value, Me.dt760_005.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_005.ChiaveCustomColumn), Me.dt760_005.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.ChiaveCustomColumn), value, Me.dt760_005.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_Perd() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_005.Calc_PerdColumn), Me.dt760_005.Calc_PerdColumn.ColumnName)
            End Get
            Set
                If (Not "0|1".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Perd della tabella 760_005",value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt760_005.Calc_PerdColumn), value, Me.dt760_005.Calc_PerdColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoIns() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_005.TipoInsColumn), Me.dt760_005.TipoInsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.TipoInsColumn), value, Me.dt760_005.TipoInsColumn.ColumnName)
            End Set
        End Property
        
        Public Property UtiNoTass() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.UtiNoTassColumn), Me.dt760_005.UtiNoTassColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.UtiNoTassColumn), value, Me.dt760_005.UtiNoTassColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtiNoTass(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.UtiNoTassColumn), Me.dt760_005.UtiNoTassColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property UtiNoTassPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.UtiNoTassPrecColumn), Me.dt760_005.UtiNoTassPrecColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.UtiNoTassPrecColumn), value, Me.dt760_005.UtiNoTassPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtiNoTassPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.UtiNoTassPrecColumn), Me.dt760_005.UtiNoTassPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPrecSIIQ_Lim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrecSIIQ_LimColumn), Me.dt760_005.PerdPrecSIIQ_LimColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.PerdPrecSIIQ_LimColumn), value, Me.dt760_005.PerdPrecSIIQ_LimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPrecSIIQ_Lim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrecSIIQ_LimColumn), Me.dt760_005.PerdPrecSIIQ_LimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPrecSIIQ_Piena() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrecSIIQ_PienaColumn), Me.dt760_005.PerdPrecSIIQ_PienaColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.PerdPrecSIIQ_PienaColumn), value, Me.dt760_005.PerdPrecSIIQ_PienaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPrecSIIQ_Piena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrecSIIQ_PienaColumn), Me.dt760_005.PerdPrecSIIQ_PienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPrecMagg_Lim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrecMagg_LimColumn), Me.dt760_005.PerdPrecMagg_LimColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.PerdPrecMagg_LimColumn), value, Me.dt760_005.PerdPrecMagg_LimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPrecMagg_Lim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrecMagg_LimColumn), Me.dt760_005.PerdPrecMagg_LimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPrecMagg_Piena() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrecMagg_PienaColumn), Me.dt760_005.PerdPrecMagg_PienaColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.PerdPrecMagg_PienaColumn), value, Me.dt760_005.PerdPrecMagg_PienaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPrecMagg_Piena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrecMagg_PienaColumn), Me.dt760_005.PerdPrecMagg_PienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPrecBanche_Lim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrecBanche_LimColumn), Me.dt760_005.PerdPrecBanche_LimColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.PerdPrecBanche_LimColumn), value, Me.dt760_005.PerdPrecBanche_LimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPrecBanche_Lim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrecBanche_LimColumn), Me.dt760_005.PerdPrecBanche_LimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPrecBanche_Piena() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrecBanche_PienaColumn), Me.dt760_005.PerdPrecBanche_PienaColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.PerdPrecBanche_PienaColumn), value, Me.dt760_005.PerdPrecBanche_PienaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPrecBanche_Piena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdPrecBanche_PienaColumn), Me.dt760_005.PerdPrecBanche_PienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
