Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_034Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property I_TotAccII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TotAccIIColumn), Me.dt760_034.I_TotAccIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DatPre As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_034.DatPreColumn), Me.dt760_034.DatPreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.DatPreColumn), value, Me.dt760_034.DatPreColumn.ColumnName)
            End Set
        End Property
        
        Public Property I_Irpeg_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Irpeg_CompColumn), Me.dt760_034.I_Irpeg_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Irpeg_CompColumn), value, Me.dt760_034.I_Irpeg_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Irpeg_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Irpeg_CompColumn), Me.dt760_034.I_Irpeg_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Irap_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Irap_CompColumn), Me.dt760_034.I_Irap_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Irap_CompColumn), value, Me.dt760_034.I_Irap_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Irap_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Irap_CompColumn), Me.dt760_034.I_Irap_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_K_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_K_CompColumn), Me.dt760_034.I_K_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_K_CompColumn), value, Me.dt760_034.I_K_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_K_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_K_CompColumn), Me.dt760_034.I_K_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_I1_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_I1_CompColumn), Me.dt760_034.I_I1_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_I1_CompColumn), value, Me.dt760_034.I_I1_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_I1_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_I1_CompColumn), Me.dt760_034.I_I1_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_I2_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_I2_CompColumn), Me.dt760_034.I_I2_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_I2_CompColumn), value, Me.dt760_034.I_I2_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_I2_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_I2_CompColumn), Me.dt760_034.I_I2_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_M_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_M_CompColumn), Me.dt760_034.I_M_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_M_CompColumn), value, Me.dt760_034.I_M_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_M_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_M_CompColumn), Me.dt760_034.I_M_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Q2S_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q2S_CompColumn), Me.dt760_034.I_Q2S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Q2S_CompColumn), value, Me.dt760_034.I_Q2S_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Q2S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q2S_CompColumn), Me.dt760_034.I_Q2S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Q3S_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q3S_CompColumn), Me.dt760_034.I_Q3S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Q3S_CompColumn), value, Me.dt760_034.I_Q3S_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Q3S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q3S_CompColumn), Me.dt760_034.I_Q3S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Q3BS_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q3BS_CompColumn), Me.dt760_034.I_Q3BS_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Q3BS_CompColumn), value, Me.dt760_034.I_Q3BS_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Q3BS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q3BS_CompColumn), Me.dt760_034.I_Q3BS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Q4AS_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q4AS_CompColumn), Me.dt760_034.I_Q4AS_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Q4AS_CompColumn), value, Me.dt760_034.I_Q4AS_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Q4AS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q4AS_CompColumn), Me.dt760_034.I_Q4AS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Q4BS_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q4BS_CompColumn), Me.dt760_034.I_Q4BS_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Q4BS_CompColumn), value, Me.dt760_034.I_Q4BS_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Q4BS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q4BS_CompColumn), Me.dt760_034.I_Q4BS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Q5S_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q5S_CompColumn), Me.dt760_034.I_Q5S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Q5S_CompColumn), value, Me.dt760_034.I_Q5S_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Q5S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q5S_CompColumn), Me.dt760_034.I_Q5S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Q6AS_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q6AS_CompColumn), Me.dt760_034.I_Q6AS_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Q6AS_CompColumn), value, Me.dt760_034.I_Q6AS_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Q6AS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q6AS_CompColumn), Me.dt760_034.I_Q6AS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Q6BS_Att_S_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q6BS_Att_S_CompColumn), Me.dt760_034.I_Q6BS_Att_S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Q6BS_Att_S_CompColumn), value, Me.dt760_034.I_Q6BS_Att_S_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Q6BS_Att_S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q6BS_Att_S_CompColumn), Me.dt760_034.I_Q6BS_Att_S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Q6BS_Cre_S_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q6BS_Cre_S_CompColumn), Me.dt760_034.I_Q6BS_Cre_S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Q6BS_Cre_S_CompColumn), value, Me.dt760_034.I_Q6BS_Cre_S_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Q6BS_Cre_S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q6BS_Cre_S_CompColumn), Me.dt760_034.I_Q6BS_Cre_S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Q6BS_Alt_S_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q6BS_Alt_S_CompColumn), Me.dt760_034.I_Q6BS_Alt_S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Q6BS_Alt_S_CompColumn), value, Me.dt760_034.I_Q6BS_Alt_S_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Q6BS_Alt_S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q6BS_Alt_S_CompColumn), Me.dt760_034.I_Q6BS_Alt_S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Q9S_Comp As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q9S_CompColumn), Me.dt760_034.I_Q9S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Q9S_CompColumn), value, Me.dt760_034.I_Q9S_CompColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
