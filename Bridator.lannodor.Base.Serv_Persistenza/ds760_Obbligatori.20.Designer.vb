Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_027Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ReddMin_DaRH_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRH_IresColumn), Me.dt760_027.ReddMin_DaRH_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.ReddMin_DaRH_IresColumn), value, Me.dt760_027.ReddMin_DaRH_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddMin_DaRH_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRH_IresColumn), Me.dt760_027.ReddMin_DaRH_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddMin_DaRS_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRS_IresColumn), Me.dt760_027.ReddMin_DaRS_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.ReddMin_DaRS_IresColumn), value, Me.dt760_027.ReddMin_DaRS_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddMin_DaRS_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRS_IresColumn), Me.dt760_027.ReddMin_DaRS_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddMin_DaRS_G_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRS_G_IresColumn), Me.dt760_027.ReddMin_DaRS_G_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.ReddMin_DaRS_G_IresColumn), value, Me.dt760_027.ReddMin_DaRS_G_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddMin_DaRS_G_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRS_G_IresColumn), Me.dt760_027.ReddMin_DaRS_G_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddMin_DaRS164_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRS164_IresColumn), Me.dt760_027.ReddMin_DaRS164_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.ReddMin_DaRS164_IresColumn), value, Me.dt760_027.ReddMin_DaRS164_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddMin_DaRS164_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRS164_IresColumn), Me.dt760_027.ReddMin_DaRS164_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddMin_DaRF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRF_IresColumn), Me.dt760_027.ReddMin_DaRF_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.ReddMin_DaRF_IresColumn), value, Me.dt760_027.ReddMin_DaRF_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddMin_DaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRF_IresColumn), Me.dt760_027.ReddMin_DaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddMin_DaRG_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRG_IresColumn), Me.dt760_027.ReddMin_DaRG_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.ReddMin_DaRG_IresColumn), value, Me.dt760_027.ReddMin_DaRG_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddMin_DaRG_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRG_IresColumn), Me.dt760_027.ReddMin_DaRG_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdNoC_DaRHPart_Ir() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.PerdNoC_DaRHPart_IrColumn), Me.dt760_027.PerdNoC_DaRHPart_IrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.PerdNoC_DaRHPart_IrColumn), value, Me.dt760_027.PerdNoC_DaRHPart_IrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdNoC_DaRHPart_Ir(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.PerdNoC_DaRHPart_IrColumn), Me.dt760_027.PerdNoC_DaRHPart_IrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13c1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13c1_IresColumn), Me.dt760_027.N13c1_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13c1_IresColumn), value, Me.dt760_027.N13c1_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13c1_IresColumn), Me.dt760_027.N13c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13StartUp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13StartUp_IresColumn), Me.dt760_027.N13StartUp_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13StartUp_IresColumn), value, Me.dt760_027.N13StartUp_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13StartUp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13StartUp_IresColumn), Me.dt760_027.N13StartUp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13ACE_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13ACE_IresColumn), Me.dt760_027.N13ACE_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13ACE_IresColumn), value, Me.dt760_027.N13ACE_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13ACE_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13ACE_IresColumn), Me.dt760_027.N13ACE_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13DivSuccMan_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13DivSuccMan_IresColumn), Me.dt760_027.N13DivSuccMan_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13DivSuccMan_IresColumn), value, Me.dt760_027.N13DivSuccMan_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13DivSuccMan_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13DivSuccMan_IresColumn), Me.dt760_027.N13DivSuccMan_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13DivSucc_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13DivSucc_IresColumn), Me.dt760_027.N13DivSucc_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13DivSucc_IresColumn), value, Me.dt760_027.N13DivSucc_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13DivSucc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13DivSucc_IresColumn), Me.dt760_027.N13DivSucc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13Legge112Man_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Legge112Man_IresColumn), Me.dt760_027.N13Legge112Man_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13Legge112Man_IresColumn), value, Me.dt760_027.N13Legge112Man_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13Legge112Man_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Legge112Man_IresColumn), Me.dt760_027.N13Legge112Man_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13Legge112_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Legge112_IresColumn), Me.dt760_027.N13Legge112_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13Legge112_IresColumn), value, Me.dt760_027.N13Legge112_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13Legge112_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Legge112_IresColumn), Me.dt760_027.N13Legge112_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13Lib_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Lib_IresColumn), Me.dt760_027.N13Lib_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13Lib_IresColumn), value, Me.dt760_027.N13Lib_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13Lib_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Lib_IresColumn), Me.dt760_027.N13Lib_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13_IresColumn), Me.dt760_027.N13_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13_IresColumn), value, Me.dt760_027.N13_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13_IresColumn), Me.dt760_027.N13_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N14_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14_IresColumn), Me.dt760_027.N14_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N14_IresColumn), value, Me.dt760_027.N14_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N14_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14_IresColumn), Me.dt760_027.N14_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N15Comp_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N15Comp_IresColumn), Me.dt760_027.N15Comp_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N15Comp_IresColumn), value, Me.dt760_027.N15Comp_IresColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
