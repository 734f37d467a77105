Option Strict Off
Option Explicit On

Partial Public Class ds760_029
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_029Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Calc_Ires() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_029.Calc_IresColumn), Me.dt760_029.Calc_IresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.Calc_IresColumn), value, Me.dt760_029.Calc_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Property N1DaRF66_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRF66_IresColumn), Me.dt760_029.N1DaRF66_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N1DaRF66_IresColumn), value, Me.dt760_029.N1DaRF66_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1DaRF66_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRF66_IresColumn), Me.dt760_029.N1DaRF66_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1DaRF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRF_IresColumn), Me.dt760_029.N1DaRF_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N1DaRF_IresColumn), value, Me.dt760_029.N1DaRF_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1DaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRF_IresColumn), Me.dt760_029.N1DaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1DaRF73_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRF73_IresColumn), Me.dt760_029.N1DaRF73_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N1DaRF73_IresColumn), value, Me.dt760_029.N1DaRF73_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1DaRF73_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRF73_IresColumn), Me.dt760_029.N1DaRF73_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1DaRJ_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRJ_IresColumn), Me.dt760_029.N1DaRJ_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N1DaRJ_IresColumn), value, Me.dt760_029.N1DaRJ_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1DaRJ_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRJ_IresColumn), Me.dt760_029.N1DaRJ_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1DaRH7c2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRH7c2_IresColumn), Me.dt760_029.N1DaRH7c2_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N1DaRH7c2_IresColumn), value, Me.dt760_029.N1DaRH7c2_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1DaRH7c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRH7c2_IresColumn), Me.dt760_029.N1DaRH7c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1DaRH7c1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRH7c1_IresColumn), Me.dt760_029.N1DaRH7c1_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N1DaRH7c1_IresColumn), value, Me.dt760_029.N1DaRH7c1_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1DaRH7c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRH7c1_IresColumn), Me.dt760_029.N1DaRH7c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1DaRH8c1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRH8c1_IresColumn), Me.dt760_029.N1DaRH8c1_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N1DaRH8c1_IresColumn), value, Me.dt760_029.N1DaRH8c1_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1DaRH8c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DaRH8c1_IresColumn), Me.dt760_029.N1DaRH8c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1DivSuccMan_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DivSuccMan_IresColumn), Me.dt760_029.N1DivSuccMan_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N1DivSuccMan_IresColumn), value, Me.dt760_029.N1DivSuccMan_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1DivSuccMan_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DivSuccMan_IresColumn), Me.dt760_029.N1DivSuccMan_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1DivSucc_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DivSucc_IresColumn), Me.dt760_029.N1DivSucc_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N1DivSucc_IresColumn), value, Me.dt760_029.N1DivSucc_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1DivSucc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1DivSucc_IresColumn), Me.dt760_029.N1DivSucc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1Legge112Man_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1Legge112Man_IresColumn), Me.dt760_029.N1Legge112Man_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N1Legge112Man_IresColumn), value, Me.dt760_029.N1Legge112Man_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1Legge112Man_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1Legge112Man_IresColumn), Me.dt760_029.N1Legge112Man_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1Legge112_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1Legge112_IresColumn), Me.dt760_029.N1Legge112_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N1Legge112_IresColumn), value, Me.dt760_029.N1Legge112_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1Legge112_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1Legge112_IresColumn), Me.dt760_029.N1Legge112_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1Lib_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1Lib_IresColumn), Me.dt760_029.N1Lib_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N1Lib_IresColumn), value, Me.dt760_029.N1Lib_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1Lib_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1Lib_IresColumn), Me.dt760_029.N1Lib_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1_IresColumn), Me.dt760_029.N1_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N1_IresColumn), value, Me.dt760_029.N1_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N1_IresColumn), Me.dt760_029.N1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2DaRF66_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N2DaRF66_IresColumn), Me.dt760_029.N2DaRF66_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N2DaRF66_IresColumn), value, Me.dt760_029.N2DaRF66_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2DaRF66_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N2DaRF66_IresColumn), Me.dt760_029.N2DaRF66_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2DaRF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N2DaRF_IresColumn), Me.dt760_029.N2DaRF_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N2DaRF_IresColumn), value, Me.dt760_029.N2DaRF_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2DaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N2DaRF_IresColumn), Me.dt760_029.N2DaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2DaRJ_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N2DaRJ_IresColumn), Me.dt760_029.N2DaRJ_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N2DaRJ_IresColumn), value, Me.dt760_029.N2DaRJ_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2DaRJ_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N2DaRJ_IresColumn), Me.dt760_029.N2DaRJ_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N2_IresColumn), Me.dt760_029.N2_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N2_IresColumn), value, Me.dt760_029.N2_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N2_IresColumn), Me.dt760_029.N2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3Limit_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N3Limit_IresColumn), Me.dt760_029.N3Limit_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_029.N3Limit_IresColumn), value, Me.dt760_029.N3Limit_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3Limit_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N3Limit_IresColumn), Me.dt760_029.N3Limit_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
