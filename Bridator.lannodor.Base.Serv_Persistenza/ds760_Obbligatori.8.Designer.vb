Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_005Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads Property F_4_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_4_IresColumn), Me.dt760_005.F_4_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.F_4_IresColumn), value, Me.dt760_005.F_4_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property F_4_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_4_IresColumn), Me.dt760_005.F_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property F_5_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_5_IresColumn), Me.dt760_005.F_5_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.F_5_IresColumn), value, Me.dt760_005.F_5_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property F_5_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_5_IresColumn), Me.dt760_005.F_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property G_1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_1_IresColumn), Me.dt760_005.G_1_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.G_1_IresColumn), value, Me.dt760_005.G_1_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property G_1_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_1_IresColumn), Me.dt760_005.G_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property G_3_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_3_IresColumn), Me.dt760_005.G_3_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.G_3_IresColumn), value, Me.dt760_005.G_3_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property G_3_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_3_IresColumn), Me.dt760_005.G_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property G_4_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_4_IresColumn), Me.dt760_005.G_4_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.G_4_IresColumn), value, Me.dt760_005.G_4_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property G_4_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_4_IresColumn), Me.dt760_005.G_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property G_5_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_5_IresColumn), Me.dt760_005.G_5_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.G_5_IresColumn), value, Me.dt760_005.G_5_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property G_5_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_5_IresColumn), Me.dt760_005.G_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property H_1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1_IresColumn), Me.dt760_005.H_1_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.H_1_IresColumn), value, Me.dt760_005.H_1_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property H_1_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1_IresColumn), Me.dt760_005.H_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property H_2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_2_IresColumn), Me.dt760_005.H_2_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.H_2_IresColumn), value, Me.dt760_005.H_2_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property H_2_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_2_IresColumn), Me.dt760_005.H_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property H_3_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_3_IresColumn), Me.dt760_005.H_3_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.H_3_IresColumn), value, Me.dt760_005.H_3_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property H_3_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_3_IresColumn), Me.dt760_005.H_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property H_5_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_5_IresColumn), Me.dt760_005.H_5_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.H_5_IresColumn), value, Me.dt760_005.H_5_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property H_5_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_5_IresColumn), Me.dt760_005.H_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property H_6_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_6_IresColumn), Me.dt760_005.H_6_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.H_6_IresColumn), value, Me.dt760_005.H_6_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property H_6_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_6_IresColumn), Me.dt760_005.H_6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property C_1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_1_IresColumn), Me.dt760_005.C_1_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.C_1_IresColumn), value, Me.dt760_005.C_1_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property C_1_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_1_IresColumn), Me.dt760_005.C_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property C_2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_2_IresColumn), Me.dt760_005.C_2_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.C_2_IresColumn), value, Me.dt760_005.C_2_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property C_2_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_2_IresColumn), Me.dt760_005.C_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property C_4_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_4_IresColumn), Me.dt760_005.C_4_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.C_4_IresColumn), value, Me.dt760_005.C_4_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property C_4_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_4_IresColumn), Me.dt760_005.C_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property C_5_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_5_IresColumn), Me.dt760_005.C_5_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.C_5_IresColumn), value, Me.dt760_005.C_5_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property C_5_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_5_IresColumn), Me.dt760_005.C_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property C_6_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_6_IresColumn), Me.dt760_005.C_6_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.C_6_IresColumn), value, Me.dt760_005.C_6_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property C_6_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_6_IresColumn), Me.dt760_005.C_6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S11Piena_1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S11Piena_1_IresColumn), Me.dt760_005.S11Piena_1_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S11Piena_1_IresColumn), value, Me.dt760_005.S11Piena_1_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S11Piena_1_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S11Piena_1_IresColumn), Me.dt760_005.S11Piena_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S11Piena_2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S11Piena_2_IresColumn), Me.dt760_005.S11Piena_2_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S11Piena_2_IresColumn), value, Me.dt760_005.S11Piena_2_IresColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S11Piena_2_Ires(ByVal bolNegative As System.Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S11Piena_2_IresColumn), Me.dt760_005.S11Piena_2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
