Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class ds760_172
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_172DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _760_172Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_760_172Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_172Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_760_172Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_172Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_172 As _760_172DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_172 = CType(Me.Table,_760_172DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_172.FLAGColumn),Me.dt760_172.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.FLAGColumn),value,Me.dt760_172.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_172.DatVarColumn),Me.dt760_172.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.DatVarColumn),value,Me.dt760_172.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_172.OraVarColumn),Me.dt760_172.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.OraVarColumn),value,Me.dt760_172.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_172.FlagEditColumn),Me.dt760_172.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.FlagEditColumn),value,Me.dt760_172.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_172.ChiavePadreColumn),Me.dt760_172.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.ChiavePadreColumn),value,Me.dt760_172.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_172.ChiaveCustomColumn),Me.dt760_172.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.ChiaveCustomColumn),value,Me.dt760_172.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_GC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_172.Calc_GCColumn),Me.dt760_172.Calc_GCColumn.ColumnName)
            End Get
            Set
                If ("0|1".Contains(value.ToString()) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_GC della tabella 760_172", value.ToString()))
                Else
                    Me.SetField(Me(Me.dt760_172.Calc_GCColumn),value,Me.dt760_172.Calc_GCColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property GC1Legge112() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC1Legge112Column),Me.dt760_172.GC1Legge112Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC1Legge112Column),value,Me.dt760_172.GC1Legge112Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GC1Legge112(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC1Legge112Column),Me.dt760_172.GC1Legge112Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property GC1Lib() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC1LibColumn),Me.dt760_172.GC1LibColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC1LibColumn),value,Me.dt760_172.GC1LibColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GC1Lib(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC1LibColumn),Me.dt760_172.GC1LibColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property GC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC1Column),Me.dt760_172.GC1Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC1Column),value,Me.dt760_172.GC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC1Column),Me.dt760_172.GC1Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property GC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC2Column),Me.dt760_172.GC2Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC2Column),value,Me.dt760_172.GC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC2Column),Me.dt760_172.GC2Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property GC3c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC3c1Column),Me.dt760_172.GC3c1Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC3c1Column),value,Me.dt760_172.GC3c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GC3c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC3c1Column),Me.dt760_172.GC3c1Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property GC3c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC3c2Column),Me.dt760_172.GC3c2Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC3c2Column),value,Me.dt760_172.GC3c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GC3c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC3c2Column),Me.dt760_172.GC3c2Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property GC3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC3Column),Me.dt760_172.GC3Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC3Column),value,Me.dt760_172.GC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GC3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC3Column),Me.dt760_172.GC3Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property GC4DiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC4DiCuiColumn),Me.dt760_172.GC4DiCuiColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC4DiCuiColumn),value,Me.dt760_172.GC4DiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GC4DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC4DiCuiColumn),Me.dt760_172.GC4DiCuiColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property GC4PerdPiena() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC4PerdPienaColumn),Me.dt760_172.GC4PerdPienaColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC4PerdPienaColumn),value,Me.dt760_172.GC4PerdPienaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GC4PerdPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC4PerdPienaColumn),Me.dt760_172.GC4PerdPienaColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property GC4Ricevuta() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC4RicevutaColumn),Me.dt760_172.GC4RicevutaColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC4RicevutaColumn),value,Me.dt760_172.GC4RicevutaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GC4Ricevuta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC4RicevutaColumn),Me.dt760_172.GC4RicevutaColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property GC4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC4Column),Me.dt760_172.GC4Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC4Column),value,Me.dt760_172.GC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GC4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC4Column),Me.dt760_172.GC4Column.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property GC5_PerdNoComp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC5_PerdNoCompColumn),Me.dt760_172.GC5_PerdNoCompColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC5_PerdNoCompColumn),value,Me.dt760_172.GC5_PerdNoCompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GC5_PerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC5_PerdNoCompColumn),Me.dt760_172.GC5_PerdNoCompColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property GC5_ProvEsenti() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC5_ProvEsentiColumn),Me.dt760_172.GC5_ProvEsentiColumn.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC5_ProvEsentiColumn),value,Me.dt760_172.GC5_ProvEsentiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GC5_ProvEsenti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC5_ProvEsentiColumn),Me.dt760_172.GC5_ProvEsentiColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property GC5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC5Column),Me.dt760_172.GC5Column.ColumnName,False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_172.GC5Column),value,Me.dt760_172.GC5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property GC5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_172.GC5Column),Me.dt760_172.GC5Column.ColumnName,bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
