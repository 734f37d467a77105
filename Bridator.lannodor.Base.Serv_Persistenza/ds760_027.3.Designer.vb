Option Strict Off
Option Explicit On

Partial Public Class ds760_027
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_027 As _760_027DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_027 = CType(Me.Table,_760_027DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_027.FLAGColumn), Me.dt760_027.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.FLAGColumn), value, Me.dt760_027.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_027.DatVarColumn), Me.dt760_027.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.DatVarColumn), value, Me.dt760_027.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_027.OraVarColumn), Me.dt760_027.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.OraVarColumn), value, Me.dt760_027.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_027.FlagEditColumn), Me.dt760_027.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.FlagEditColumn), value, Me.dt760_027.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_027.ChiavePadreColumn), Me.dt760_027.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.ChiavePadreColumn), value, Me.dt760_027.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_027.ChiaveCustomColumn), Me.dt760_027.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.ChiaveCustomColumn), value, Me.dt760_027.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_N() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_027.Calc_NColumn), Me.dt760_027.Calc_NColumn.ColumnName)
            End Get
            Set
                If ("0|2|1".Contains(value.ToString()) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_N della tabella 760_027", value.ToString()))
                    Return
                Else
                    Me.SetField(Me(Me.dt760_027.Calc_NColumn), value, Me.dt760_027.Calc_NColumn.ColumnName)
                    Return
                End If
            End Set
        End Property
        
        Public Property TipoIns() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_027.TipoInsColumn), Me.dt760_027.TipoInsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.TipoInsColumn), value, Me.dt760_027.TipoInsColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1Dom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N1DomColumn), Me.dt760_027.N1DomColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N1DomColumn), value, Me.dt760_027.N1DomColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property N1Dom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N1DomColumn), Me.dt760_027.N1DomColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1Agr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N1AgrColumn), Me.dt760_027.N1AgrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N1AgrColumn), value, Me.dt760_027.N1AgrColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property N1Agr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N1AgrColumn), Me.dt760_027.N1AgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N1Column), Me.dt760_027.N1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N1Column), value, Me.dt760_027.N1Column.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property N1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N1Column), Me.dt760_027.N1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1TrustDom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N1TrustDomColumn), Me.dt760_027.N1TrustDomColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N1TrustDomColumn), value, Me.dt760_027.N1TrustDomColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property N1TrustDom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N1TrustDomColumn), Me.dt760_027.N1TrustDomColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1TrustAgr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N1TrustAgrColumn), Me.dt760_027.N1TrustAgrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N1TrustAgrColumn), value, Me.dt760_027.N1TrustAgrColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property N1TrustAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N1TrustAgrColumn), Me.dt760_027.N1TrustAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N2Column), Me.dt760_027.N2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N2Column), value, Me.dt760_027.N2Column.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property N2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N2Column), Me.dt760_027.N2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2DaRB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N2DaRBColumn), Me.dt760_027.N2DaRBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N2DaRBColumn), value, Me.dt760_027.N2DaRBColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property N2DaRB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N2DaRBColumn), Me.dt760_027.N2DaRBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2Trust() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N2TrustColumn), Me.dt760_027.N2TrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N2TrustColumn), value, Me.dt760_027.N2TrustColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property N2Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N2TrustColumn), Me.dt760_027.N2TrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N3Column), Me.dt760_027.N3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N3Column), value, Me.dt760_027.N3Column.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property N3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N3Column), Me.dt760_027.N3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N4Column), Me.dt760_027.N4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N4Column), value, Me.dt760_027.N4Column.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property N4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N4Column), Me.dt760_027.N4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N5Column), Me.dt760_027.N5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N5Column), value, Me.dt760_027.N5Column.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property N5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N5Column), Me.dt760_027.N5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6DaRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N6DaRFColumn), Me.dt760_027.N6DaRFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N6DaRFColumn), value, Me.dt760_027.N6DaRFColumn.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property N6DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N6DaRFColumn), Me.dt760_027.N6DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6_S184c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N6_S184c1Column), Me.dt760_027.N6_S184c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N6_S184c1Column), value, Me.dt760_027.N6_S184c1Column.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property N6_S184c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N6_S184c1Column), Me.dt760_027.N6_S184c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N6Column), Me.dt760_027.N6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N6Column), value, Me.dt760_027.N6Column.ColumnName)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public ReadOnly Property N6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N6Column), Me.dt760_027.N6Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
