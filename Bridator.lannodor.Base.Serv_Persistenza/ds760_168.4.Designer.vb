Partial Public Class ds760_168
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_168Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Tot_S1_Cod58() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod58Column), Me.dt760_168.Tot_S1_Cod58Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod58Column), value, Me.dt760_168.Tot_S1_Cod58Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod58(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod58Column), Me.dt760_168.Tot_S1_Cod58Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod59() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod59Column), Me.dt760_168.Tot_S1_Cod59Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod59Column), value, Me.dt760_168.Tot_S1_Cod59Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod59(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod59Column), Me.dt760_168.Tot_S1_Cod59Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod60() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod60Column), Me.dt760_168.Tot_S1_Cod60Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod60Column), value, Me.dt760_168.Tot_S1_Cod60Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod60(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod60Column), Me.dt760_168.Tot_S1_Cod60Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod62() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod62Column), Me.dt760_168.Tot_S1_Cod62Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod62Column), value, Me.dt760_168.Tot_S1_Cod62Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod62(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod62Column), Me.dt760_168.Tot_S1_Cod62Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod63() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod63Column), Me.dt760_168.Tot_S1_Cod63Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod63Column), value, Me.dt760_168.Tot_S1_Cod63Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod63(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod63Column), Me.dt760_168.Tot_S1_Cod63Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod69() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod69Column), Me.dt760_168.Tot_S1_Cod69Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod69Column), value, Me.dt760_168.Tot_S1_Cod69Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod69(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod69Column), Me.dt760_168.Tot_S1_Cod69Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod70() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod70Column), Me.dt760_168.Tot_S1_Cod70Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod70Column), value, Me.dt760_168.Tot_S1_Cod70Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod70(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod70Column), Me.dt760_168.Tot_S1_Cod70Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod71() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod71Column), Me.dt760_168.Tot_S1_Cod71Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod71Column), value, Me.dt760_168.Tot_S1_Cod71Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod71(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod71Column), Me.dt760_168.Tot_S1_Cod71Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod72() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod72Column), Me.dt760_168.Tot_S1_Cod72Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod72Column), value, Me.dt760_168.Tot_S1_Cod72Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod72(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod72Column), Me.dt760_168.Tot_S1_Cod72Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod73() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod73Column), Me.dt760_168.Tot_S1_Cod73Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod73Column), value, Me.dt760_168.Tot_S1_Cod73Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod73(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod73Column), Me.dt760_168.Tot_S1_Cod73Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod74() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod74Column), Me.dt760_168.Tot_S1_Cod74Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod74Column), value, Me.dt760_168.Tot_S1_Cod74Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod74(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod74Column), Me.dt760_168.Tot_S1_Cod74Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod75() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod75Column), Me.dt760_168.Tot_S1_Cod75Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod75Column), value, Me.dt760_168.Tot_S1_Cod75Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod75(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod75Column), Me.dt760_168.Tot_S1_Cod75Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod77() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod77Column), Me.dt760_168.Tot_S1_Cod77Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod77Column), value, Me.dt760_168.Tot_S1_Cod77Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod77(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod77Column), Me.dt760_168.Tot_S1_Cod77Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod78() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod78Column), Me.dt760_168.Tot_S1_Cod78Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod78Column), value, Me.dt760_168.Tot_S1_Cod78Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod78(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod78Column), Me.dt760_168.Tot_S1_Cod78Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod80() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod80Column), Me.dt760_168.Tot_S1_Cod80Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod80Column), value, Me.dt760_168.Tot_S1_Cod80Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod80(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod80Column), Me.dt760_168.Tot_S1_Cod80Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod81() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod81Column), Me.dt760_168.Tot_S1_Cod81Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod81Column), value, Me.dt760_168.Tot_S1_Cod81Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod81(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod81Column), Me.dt760_168.Tot_S1_Cod81Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod85() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod85Column), Me.dt760_168.Tot_S1_Cod85Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod85Column), value, Me.dt760_168.Tot_S1_Cod85Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod85(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod85Column), Me.dt760_168.Tot_S1_Cod85Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod86() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod86Column), Me.dt760_168.Tot_S1_Cod86Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod86Column), value, Me.dt760_168.Tot_S1_Cod86Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod86(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod86Column), Me.dt760_168.Tot_S1_Cod86Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
