Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_140
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_140Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Tot_S1_CodC8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC8Column), Me.dt760_140.Tot_S1_CodC8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodC8Column), value, Me.dt760_140.Tot_S1_CodC8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodC8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC8Column), Me.dt760_140.Tot_S1_CodC8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodC9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC9Column), Me.dt760_140.Tot_S1_CodC9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodC9Column), value, Me.dt760_140.Tot_S1_CodC9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodC9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC9Column), Me.dt760_140.Tot_S1_CodC9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodD1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodD1Column), Me.dt760_140.Tot_S1_CodD1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodD1Column), value, Me.dt760_140.Tot_S1_CodD1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodD1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodD1Column), Me.dt760_140.Tot_S1_CodD1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodD2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodD2Column), Me.dt760_140.Tot_S1_CodD2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodD2Column), value, Me.dt760_140.Tot_S1_CodD2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodD2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodD2Column), Me.dt760_140.Tot_S1_CodD2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodD3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodD3Column), Me.dt760_140.Tot_S1_CodD3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodD3Column), value, Me.dt760_140.Tot_S1_CodD3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodD3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodD3Column), Me.dt760_140.Tot_S1_CodD3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodD4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodD4Column), Me.dt760_140.Tot_S1_CodD4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodD4Column), value, Me.dt760_140.Tot_S1_CodD4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodD4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodD4Column), Me.dt760_140.Tot_S1_CodD4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodD5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodD5Column), Me.dt760_140.Tot_S1_CodD5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodD5Column), value, Me.dt760_140.Tot_S1_CodD5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodD5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodD5Column), Me.dt760_140.Tot_S1_CodD5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodD6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodD6Column), Me.dt760_140.Tot_S1_CodD6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodD6Column), value, Me.dt760_140.Tot_S1_CodD6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodD6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodD6Column), Me.dt760_140.Tot_S1_CodD6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodD7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodD7Column), Me.dt760_140.Tot_S1_CodD7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodD7Column), value, Me.dt760_140.Tot_S1_CodD7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodD7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodD7Column), Me.dt760_140.Tot_S1_CodD7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodD8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodD8Column), Me.dt760_140.Tot_S1_CodD8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodD8Column), value, Me.dt760_140.Tot_S1_CodD8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodD8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodD8Column), Me.dt760_140.Tot_S1_CodD8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodE1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE1Column), Me.dt760_140.Tot_S1_CodE1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodE1Column), value, Me.dt760_140.Tot_S1_CodE1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodE1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE1Column), Me.dt760_140.Tot_S1_CodE1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodE2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE2Column), Me.dt760_140.Tot_S1_CodE2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodE2Column), value, Me.dt760_140.Tot_S1_CodE2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodE2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE2Column), Me.dt760_140.Tot_S1_CodE2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodE3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE3Column), Me.dt760_140.Tot_S1_CodE3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodE3Column), value, Me.dt760_140.Tot_S1_CodE3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodE3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE3Column), Me.dt760_140.Tot_S1_CodE3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodE4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE4Column), Me.dt760_140.Tot_S1_CodE4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodE4Column), value, Me.dt760_140.Tot_S1_CodE4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodE4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE4Column), Me.dt760_140.Tot_S1_CodE4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodE5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE5Column), Me.dt760_140.Tot_S1_CodE5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodE5Column), value, Me.dt760_140.Tot_S1_CodE5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodE5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE5Column), Me.dt760_140.Tot_S1_CodE5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodE6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE6Column), Me.dt760_140.Tot_S1_CodE6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodE6Column), value, Me.dt760_140.Tot_S1_CodE6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodE6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE6Column), Me.dt760_140.Tot_S1_CodE6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodE7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE7Column), Me.dt760_140.Tot_S1_CodE7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodE7Column), value, Me.dt760_140.Tot_S1_CodE7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodE7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE7Column), Me.dt760_140.Tot_S1_CodE7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodE8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE8Column), Me.dt760_140.Tot_S1_CodE8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodE8Column), value, Me.dt760_140.Tot_S1_CodE8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodE8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodE8Column), Me.dt760_140.Tot_S1_CodE8Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
