Partial Public Class ds760_034
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_034Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property I_ImpSosQ110() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosQ110Column), Me.dt760_034.I_ImpSosQ110Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_ImpSosQ110Column), value, Me.dt760_034.I_ImpSosQ110Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_ImpSosQ110(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosQ110Column), Me.dt760_034.I_ImpSosQ110Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q102S_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q102S_CompColumn), Me.dt760_034.Q102S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.Q102S_CompColumn), value, Me.dt760_034.Q102S_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q102S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q102S_CompColumn), Me.dt760_034.Q102S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q15S_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q15S_CompColumn), Me.dt760_034.Q15S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.Q15S_CompColumn), value, Me.dt760_034.Q15S_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q15S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q15S_CompColumn), Me.dt760_034.Q15S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Q102S_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q102S_CompColumn), Me.dt760_034.I_Q102S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Q102S_CompColumn), value, Me.dt760_034.I_Q102S_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Q102S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q102S_CompColumn), Me.dt760_034.I_Q102S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Q15S_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q15S_CompColumn), Me.dt760_034.I_Q15S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Q15S_CompColumn), value, Me.dt760_034.I_Q15S_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Q15S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q15S_CompColumn), Me.dt760_034.I_Q15S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q102E_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q102E_CompColumn), Me.dt760_034.Q102E_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.Q102E_CompColumn), value, Me.dt760_034.Q102E_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q102E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q102E_CompColumn), Me.dt760_034.Q102E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q15E_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q15E_CompColumn), Me.dt760_034.Q15E_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.Q15E_CompColumn), value, Me.dt760_034.Q15E_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q15E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q15E_CompColumn), Me.dt760_034.Q15E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVAFEE_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.IVAFEE_CompColumn), Me.dt760_034.IVAFEE_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.IVAFEE_CompColumn), value, Me.dt760_034.IVAFEE_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAFEE_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.IVAFEE_CompColumn), Me.dt760_034.IVAFEE_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVIEE_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.IVIEE_CompColumn), Me.dt760_034.IVIEE_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.IVIEE_CompColumn), value, Me.dt760_034.IVIEE_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVIEE_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.IVIEE_CompColumn), Me.dt760_034.IVIEE_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Q102E_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q102E_CompColumn), Me.dt760_034.I_Q102E_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Q102E_CompColumn), value, Me.dt760_034.I_Q102E_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Q102E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q102E_CompColumn), Me.dt760_034.I_Q102E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_Q15E_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q15E_CompColumn), Me.dt760_034.I_Q15E_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_Q15E_CompColumn), value, Me.dt760_034.I_Q15E_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_Q15E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_Q15E_CompColumn), Me.dt760_034.I_Q15E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_IVAFEE_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_IVAFEE_CompColumn), Me.dt760_034.I_IVAFEE_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_IVAFEE_CompColumn), value, Me.dt760_034.I_IVAFEE_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_IVAFEE_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_IVAFEE_CompColumn), Me.dt760_034.I_IVAFEE_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_IVIEE_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_IVIEE_CompColumn), Me.dt760_034.I_IVIEE_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.I_IVIEE_CompColumn), value, Me.dt760_034.I_IVIEE_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_IVIEE_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I_IVIEE_CompColumn), Me.dt760_034.I_IVIEE_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ58IIRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ58IIRataColumn), Me.dt760_034.ImpSosQ58IIRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ58IIRataColumn), value, Me.dt760_034.ImpSosQ58IIRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ58IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ58IIRataColumn), Me.dt760_034.ImpSosQ58IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ58IRata_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ58IRata_2Column), Me.dt760_034.ImpSosQ58IRata_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ58IRata_2Column), value, Me.dt760_034.ImpSosQ58IRata_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ58IRata_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ58IRata_2Column), Me.dt760_034.ImpSosQ58IRata_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ60IIRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ60IIRataColumn), Me.dt760_034.ImpSosQ60IIRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ60IIRataColumn), value, Me.dt760_034.ImpSosQ60IIRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ60IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ60IIRataColumn), Me.dt760_034.ImpSosQ60IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ60IRata_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ60IRata_2Column), Me.dt760_034.ImpSosQ60IRata_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ60IRata_2Column), value, Me.dt760_034.ImpSosQ60IRata_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ60IRata_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ60IRata_2Column), Me.dt760_034.ImpSosQ60IRata_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ61IIRata() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ61IIRataColumn), Me.dt760_034.ImpSosQ61IIRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ61IIRataColumn), value, Me.dt760_034.ImpSosQ61IIRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ61IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ61IIRataColumn), Me.dt760_034.ImpSosQ61IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
