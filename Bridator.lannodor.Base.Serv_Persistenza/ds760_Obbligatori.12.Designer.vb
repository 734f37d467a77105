Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_027 As _760_027DataTable
        
        Public ReadOnly Property ReddMin_DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRFColumn), Me.dt760_027.ReddMin_DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddMin_DaRG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRGColumn), Me.dt760_027.ReddMin_DaRGColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.ReddMin_DaRGColumn), value, Me.dt760_027.ReddMin_DaRGColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddMin_DaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.ReddMin_DaRGColumn), Me.dt760_027.ReddMin_DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdNoC_DaRHPart() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.PerdNoC_DaRHPartColumn), Me.dt760_027.PerdNoC_DaRHPartColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.PerdNoC_DaRHPartColumn), value, Me.dt760_027.PerdNoC_DaRHPartColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdNoC_DaRHPart(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.PerdNoC_DaRHPartColumn), Me.dt760_027.PerdNoC_DaRHPartColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13_S184c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13_S184c4Column), Me.dt760_027.N13_S184c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13_S184c4Column), value, Me.dt760_027.N13_S184c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13_S184c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13_S184c4Column), Me.dt760_027.N13_S184c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13c1Column), Me.dt760_027.N13c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13c1Column), value, Me.dt760_027.N13c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13c1Column), Me.dt760_027.N13c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13StartUp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13StartUpColumn), Me.dt760_027.N13StartUpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13StartUpColumn), value, Me.dt760_027.N13StartUpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13StartUp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13StartUpColumn), Me.dt760_027.N13StartUpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13ACE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13ACEColumn), Me.dt760_027.N13ACEColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13ACEColumn), value, Me.dt760_027.N13ACEColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13ACEColumn), Me.dt760_027.N13ACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13DivSuccMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13DivSuccManColumn), Me.dt760_027.N13DivSuccManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13DivSuccManColumn), value, Me.dt760_027.N13DivSuccManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13DivSuccMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13DivSuccManColumn), Me.dt760_027.N13DivSuccManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13DivSucc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13DivSuccColumn), Me.dt760_027.N13DivSuccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13DivSuccColumn), value, Me.dt760_027.N13DivSuccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13DivSucc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13DivSuccColumn), Me.dt760_027.N13DivSuccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13Legge112Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Legge112ManColumn), Me.dt760_027.N13Legge112ManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13Legge112ManColumn), value, Me.dt760_027.N13Legge112ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13Legge112Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Legge112ManColumn), Me.dt760_027.N13Legge112ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13Legge112() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Legge112Column), Me.dt760_027.N13Legge112Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13Legge112Column), value, Me.dt760_027.N13Legge112Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13Legge112(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Legge112Column), Me.dt760_027.N13Legge112Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13Lib() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13LibColumn), Me.dt760_027.N13LibColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13LibColumn), value, Me.dt760_027.N13LibColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13Lib(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13LibColumn), Me.dt760_027.N13LibColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N13() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Column), Me.dt760_027.N13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N13Column), value, Me.dt760_027.N13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N13Column), Me.dt760_027.N13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N14DaRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRFColumn), Me.dt760_027.N14DaRFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N14DaRFColumn), value, Me.dt760_027.N14DaRFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N14DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRFColumn), Me.dt760_027.N14DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N14DaRG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRGColumn), Me.dt760_027.N14DaRGColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N14DaRGColumn), value, Me.dt760_027.N14DaRGColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N14DaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRGColumn), Me.dt760_027.N14DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N14DaRL() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRLColumn), Me.dt760_027.N14DaRLColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N14DaRLColumn), value, Me.dt760_027.N14DaRLColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N14DaRL(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRLColumn), Me.dt760_027.N14DaRLColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N14H() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14HColumn), Me.dt760_027.N14HColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N14HColumn), value, Me.dt760_027.N14HColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N14H(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14HColumn), Me.dt760_027.N14HColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N14F() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14FColumn), Me.dt760_027.N14FColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N14FColumn), value, Me.dt760_027.N14FColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N14F(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14FColumn), Me.dt760_027.N14FColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N14DaRFImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRFImpEstColumn), Me.dt760_027.N14DaRFImpEstColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N14DaRFImpEstColumn), value, Me.dt760_027.N14DaRFImpEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N14DaRFImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N14DaRFImpEstColumn), Me.dt760_027.N14DaRFImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
