Option Strict Off
Option Explicit On

Partial Public Class ds760_005
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_005Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property AddIresPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.AddIresPrecColumn), dt760_005.AddIresPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.AddIresPrecColumn), value, dt760_005.AddIresPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AddIresPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.AddIresPrecColumn), dt760_005.AddIresPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property H_MaxPerd_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_MaxPerd_IresColumn), dt760_005.H_MaxPerd_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.H_MaxPerd_IresColumn), value, dt760_005.H_MaxPerd_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H_MaxPerd_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_MaxPerd_IresColumn), dt760_005.H_MaxPerd_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddDaRF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddDaRF_IresColumn), dt760_005.ReddDaRF_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.ReddDaRF_IresColumn), value, dt760_005.ReddDaRF_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddDaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddDaRF_IresColumn), dt760_005.ReddDaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddImpDaRF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddImpDaRF_IresColumn), dt760_005.ReddImpDaRF_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.ReddImpDaRF_IresColumn), value, dt760_005.ReddImpDaRF_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddImpDaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddImpDaRF_IresColumn), dt760_005.ReddImpDaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddDaRG_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddDaRG_IresColumn), dt760_005.ReddDaRG_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.ReddDaRG_IresColumn), value, dt760_005.ReddDaRG_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddDaRG_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddDaRG_IresColumn), dt760_005.ReddDaRG_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddImpDaRG_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddImpDaRG_IresColumn), dt760_005.ReddImpDaRG_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.ReddImpDaRG_IresColumn), value, dt760_005.ReddImpDaRG_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddImpDaRG_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddImpDaRG_IresColumn), dt760_005.ReddImpDaRG_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TipoPerd() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_005.TipoPerdColumn), dt760_005.TipoPerdColumn.ColumnName)
            End Get
            Set
                If "0|1".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoPerd della tabella 760_005",value.ToString))
                Exit Property
                End If
                Me.SetField(Me(Me.dt760_005.TipoPerdColumn), value, dt760_005.TipoPerdColumn.ColumnName)
            End Set
        End Property
        
        Public Property S9MisuraLim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S9MisuraLimColumn), dt760_005.S9MisuraLimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S9MisuraLimColumn), value, dt760_005.S9MisuraLimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S9MisuraLim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S9MisuraLimColumn), dt760_005.S9MisuraLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S9MisuraPiena() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S9MisuraPienaColumn), dt760_005.S9MisuraPienaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S9MisuraPienaColumn), value, dt760_005.S9MisuraPienaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S9MisuraPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S9MisuraPienaColumn), dt760_005.S9MisuraPienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S10PresPer() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S10PresPerColumn), dt760_005.S10PresPerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S10PresPerColumn), value, dt760_005.S10PresPerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S10PresPer(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S10PresPerColumn), dt760_005.S10PresPerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S10LimMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S10LimManColumn), dt760_005.S10LimManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S10LimManColumn), value, dt760_005.S10LimManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S10LimMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S10LimManColumn), dt760_005.S10LimManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S10Lim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S10LimColumn), dt760_005.S10LimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S10LimColumn), value, dt760_005.S10LimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S10Lim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S10LimColumn), dt760_005.S10LimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S11PresPer() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S11PresPerColumn), dt760_005.S11PresPerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S11PresPerColumn), value, dt760_005.S11PresPerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S11PresPer(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S11PresPerColumn), dt760_005.S11PresPerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S11PienaMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S11PienaManColumn), dt760_005.S11PienaManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S11PienaManColumn), value, dt760_005.S11PienaManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S11PienaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S11PienaManColumn), dt760_005.S11PienaManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S11Piena() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S11PienaColumn), dt760_005.S11PienaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S11PienaColumn), value, dt760_005.S11PienaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S11Piena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S11PienaColumn), dt760_005.S11PienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RF_Z() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.RF_ZColumn), dt760_005.RF_ZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.RF_ZColumn), value, dt760_005.RF_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RF_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.RF_ZColumn), dt760_005.RF_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RG_Z() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.RG_ZColumn), dt760_005.RG_ZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.RG_ZColumn), value, dt760_005.RG_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RG_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.RG_ZColumn), dt760_005.RG_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DiCuiIll_Z() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.DiCuiIll_ZColumn), dt760_005.DiCuiIll_ZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.DiCuiIll_ZColumn), value, dt760_005.DiCuiIll_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiCuiIll_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.DiCuiIll_ZColumn), dt760_005.DiCuiIll_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotAgevAcc_Z() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotAgevAcc_ZColumn), dt760_005.TotAgevAcc_ZColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.TotAgevAcc_ZColumn), value, dt760_005.TotAgevAcc_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotAgevAcc_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotAgevAcc_ZColumn), dt760_005.TotAgevAcc_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
