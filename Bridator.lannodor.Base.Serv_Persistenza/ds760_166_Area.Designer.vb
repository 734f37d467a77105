Option Strict Off
Option Explicit On

Partial Public Class ds760_166
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_166Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        
        Public Property RA() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.RAColumn), Me.dt760_166.RAColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.RAColumn), value, Me.dt760_166.RAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.RAColumn), Me.dt760_166.RAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RB() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.RBColumn), Me.dt760_166.RBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.RBColumn), value, Me.dt760_166.RBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.RBColumn), Me.dt760_166.RBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MaxComp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.MaxCompColumn), Me.dt760_166.MaxCompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.MaxCompColumn), value, Me.dt760_166.MaxCompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MaxComp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.MaxCompColumn), Me.dt760_166.MaxCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RH() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.RHColumn), Me.dt760_166.RHColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.RHColumn), value, Me.dt760_166.RHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.RHColumn), Me.dt760_166.RHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RL() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.RLColumn), Me.dt760_166.RLColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.RLColumn), value, Me.dt760_166.RLColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RL(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.RLColumn), Me.dt760_166.RLColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RM() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.RMColumn), Me.dt760_166.RMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.RMColumn), value, Me.dt760_166.RMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.RMColumn), Me.dt760_166.RMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RO() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.ROColumn), Me.dt760_166.ROColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.ROColumn), value, Me.dt760_166.ROColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.ROColumn), Me.dt760_166.ROColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RW() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.RWColumn), Me.dt760_166.RWColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.RWColumn), value, Me.dt760_166.RWColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RW(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.RWColumn), Me.dt760_166.RWColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Soci() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.SociColumn), Me.dt760_166.SociColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.SociColumn), value, Me.dt760_166.SociColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Soci(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.SociColumn), Me.dt760_166.SociColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Fra_RA() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.Fra_RAColumn), Me.dt760_166.Fra_RAColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.Fra_RAColumn), value, Me.dt760_166.Fra_RAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Fra_RA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.Fra_RAColumn), Me.dt760_166.Fra_RAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Fra_RB() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.Fra_RBColumn), Me.dt760_166.Fra_RBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.Fra_RBColumn), value, Me.dt760_166.Fra_RBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Fra_RB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.Fra_RBColumn), Me.dt760_166.Fra_RBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Fra_RH() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.Fra_RHColumn), Me.dt760_166.Fra_RHColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.Fra_RHColumn), value, Me.dt760_166.Fra_RHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Fra_RH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.Fra_RHColumn), Me.dt760_166.Fra_RHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Fra_RL() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.Fra_RLColumn), Me.dt760_166.Fra_RLColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.Fra_RLColumn), value, Me.dt760_166.Fra_RLColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Fra_RL(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.Fra_RLColumn), Me.dt760_166.Fra_RLColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Fra_RM() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.Fra_RMColumn), Me.dt760_166.Fra_RMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.Fra_RMColumn), value, Me.dt760_166.Fra_RMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Fra_RM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.Fra_RMColumn), Me.dt760_166.Fra_RMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Fra_RO() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.Fra_ROColumn), Me.dt760_166.Fra_ROColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.Fra_ROColumn), value, Me.dt760_166.Fra_ROColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Fra_RO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.Fra_ROColumn), Me.dt760_166.Fra_ROColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Fra_RW() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.Fra_RWColumn), Me.dt760_166.Fra_RWColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.Fra_RWColumn), value, Me.dt760_166.Fra_RWColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Fra_RW(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.Fra_RWColumn), Me.dt760_166.Fra_RWColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Fra_Soci() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.Fra_SociColumn), Me.dt760_166.Fra_SociColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.Fra_SociColumn), value, Me.dt760_166.Fra_SociColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Fra_Soci(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.Fra_SociColumn), Me.dt760_166.Fra_SociColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_E_Da() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.N1_E_DaColumn), Me.dt760_166.N1_E_DaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.N1_E_DaColumn), value, Me.dt760_166.N1_E_DaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_E_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.N1_E_DaColumn), Me.dt760_166.N1_E_DaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N1_E_A() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.N1_E_AColumn), Me.dt760_166.N1_E_AColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_166.N1_E_AColumn), value, Me.dt760_166.N1_E_AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N1_E_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.N1_E_AColumn), Me.dt760_166.N1_E_AColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
