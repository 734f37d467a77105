Partial Public Class ds760_097
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _760_097DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public Overloads Sub Add_760_097Row(ByVal row As _760_097Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_097Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_097Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_097Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}),_760_097Row)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_097Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_097 As _760_097DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_097 = CType(Me.Table,_760_097DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.FLAGColumn), Me.dt760_097.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.FLAGColumn), value, Me.dt760_097.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.DatVarColumn), Me.dt760_097.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.DatVarColumn), value, Me.dt760_097.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.OraVarColumn), Me.dt760_097.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.OraVarColumn), value, Me.dt760_097.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.FlagEditColumn), Me.dt760_097.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.FlagEditColumn), value, Me.dt760_097.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.ChiavePadreDicColumn), Me.dt760_097.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.ChiavePadreDicColumn), value, Me.dt760_097.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.ChiavePadreCustomColumn), Me.dt760_097.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.ChiavePadreCustomColumn), value, Me.dt760_097.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.ChiaveCustomColumn), Me.dt760_097.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.ChiaveCustomColumn), value, Me.dt760_097.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.ChiaveMovColumn), Me.dt760_097.ChiaveMovColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.ChiaveMovColumn), value, Me.dt760_097.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        Public Property Tipo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.TipoColumn), Me.dt760_097.TipoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.TipoColumn), value, Me.dt760_097.TipoColumn.ColumnName)
            End Set
        End Property
        
        Public Property KeyDescr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.KeyDescrColumn), Me.dt760_097.KeyDescrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.KeyDescrColumn), value, Me.dt760_097.KeyDescrColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_097.CalcoloColumn), Me.dt760_097.CalcoloColumn.ColumnName)
            End Get
            Set
                If "0|1".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_097",value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt760_097.CalcoloColumn), value, Me.dt760_097.CalcoloColumn.ColumnName)
            End Set
        End Property
        
        Public Property U1Des() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.U1DesColumn), Me.dt760_097.U1DesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.U1DesColumn), value, Me.dt760_097.U1DesColumn.ColumnName)
            End Set
        End Property
        
        Public Property U2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U2Column), Me.dt760_097.U2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.U2Column), value, Me.dt760_097.U2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U2Column), Me.dt760_097.U2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U3Column), Me.dt760_097.U3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.U3Column), value, Me.dt760_097.U3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U3Column), Me.dt760_097.U3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U5DiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U5DiCuiColumn), Me.dt760_097.U5DiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.U5DiCuiColumn), value, Me.dt760_097.U5DiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U5DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U5DiCuiColumn), Me.dt760_097.U5DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U5DiCui2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U5DiCui2Column), Me.dt760_097.U5DiCui2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.U5DiCui2Column), value, Me.dt760_097.U5DiCui2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U5DiCui2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U5DiCui2Column), Me.dt760_097.U5DiCui2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U5DiCuiB2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U5DiCuiB2Column), Me.dt760_097.U5DiCuiB2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.U5DiCuiB2Column), value, Me.dt760_097.U5DiCuiB2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U5DiCuiB2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U5DiCuiB2Column), Me.dt760_097.U5DiCuiB2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U5DiCuiC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U5DiCuiC2Column), Me.dt760_097.U5DiCuiC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.U5DiCuiC2Column), value, Me.dt760_097.U5DiCuiC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U5DiCuiC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U5DiCuiC2Column), Me.dt760_097.U5DiCuiC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U5DiCuiD2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U5DiCuiD2Column), Me.dt760_097.U5DiCuiD2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.U5DiCuiD2Column), value, Me.dt760_097.U5DiCuiD2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U5DiCuiD2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U5DiCuiD2Column), Me.dt760_097.U5DiCuiD2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U5DiCuiE2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U5DiCuiE2Column), Me.dt760_097.U5DiCuiE2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.U5DiCuiE2Column), value, Me.dt760_097.U5DiCuiE2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U5DiCuiE2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U5DiCuiE2Column), Me.dt760_097.U5DiCuiE2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U5Column), Me.dt760_097.U5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.U5Column), value, Me.dt760_097.U5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U5Column), Me.dt760_097.U5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U6Column), Me.dt760_097.U6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.U6Column), value, Me.dt760_097.U6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U6Column), Me.dt760_097.U6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U7Rit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U7RitColumn), Me.dt760_097.U7RitColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.U7RitColumn), value, Me.dt760_097.U7RitColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
