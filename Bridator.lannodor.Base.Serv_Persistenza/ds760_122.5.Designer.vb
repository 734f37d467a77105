Option Strict Off
Option Explicit On

Partial Public Class ds760_122
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_122Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Tot_S1_Cod94() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod94Column), dt760_122.Tot_S1_Cod94Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_Cod94Column), value, dt760_122.Tot_S1_Cod94Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod94(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod94Column), dt760_122.Tot_S1_Cod94Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod96() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod96Column), dt760_122.Tot_S1_Cod96Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_Cod96Column), value, dt760_122.Tot_S1_Cod96Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod96(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_Cod96Column), dt760_122.Tot_S1_Cod96Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA1() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA1Column), dt760_122.Tot_S1_CodA1Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_CodA1Column), value, dt760_122.Tot_S1_CodA1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA1Column), dt760_122.Tot_S1_CodA1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA2() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA2Column), dt760_122.Tot_S1_CodA2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_CodA2Column), value, dt760_122.Tot_S1_CodA2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA2Column), dt760_122.Tot_S1_CodA2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA3() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA3Column), dt760_122.Tot_S1_CodA3Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_CodA3Column), value, dt760_122.Tot_S1_CodA3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA3Column), dt760_122.Tot_S1_CodA3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA4() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA4Column), dt760_122.Tot_S1_CodA4Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_CodA4Column), value, dt760_122.Tot_S1_CodA4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA4Column), dt760_122.Tot_S1_CodA4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA5() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA5Column), dt760_122.Tot_S1_CodA5Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_CodA5Column), value, dt760_122.Tot_S1_CodA5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA5Column), dt760_122.Tot_S1_CodA5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA6() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA6Column), dt760_122.Tot_S1_CodA6Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_CodA6Column), value, dt760_122.Tot_S1_CodA6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA6Column), dt760_122.Tot_S1_CodA6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA7() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA7Column), dt760_122.Tot_S1_CodA7Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_CodA7Column), value, dt760_122.Tot_S1_CodA7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA7Column), dt760_122.Tot_S1_CodA7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA8() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA8Column), dt760_122.Tot_S1_CodA8Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_CodA8Column), value, dt760_122.Tot_S1_CodA8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA8Column), dt760_122.Tot_S1_CodA8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodA9() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA9Column), dt760_122.Tot_S1_CodA9Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_CodA9Column), value, dt760_122.Tot_S1_CodA9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodA9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodA9Column), dt760_122.Tot_S1_CodA9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodB1() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodB1Column), dt760_122.Tot_S1_CodB1Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_CodB1Column), value, dt760_122.Tot_S1_CodB1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodB1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodB1Column), dt760_122.Tot_S1_CodB1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodB2() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodB2Column), dt760_122.Tot_S1_CodB2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_CodB2Column), value, dt760_122.Tot_S1_CodB2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodB2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodB2Column), dt760_122.Tot_S1_CodB2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodB3() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodB3Column), dt760_122.Tot_S1_CodB3Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_CodB3Column), value, dt760_122.Tot_S1_CodB3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodB3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodB3Column), dt760_122.Tot_S1_CodB3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodB4() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodB4Column), dt760_122.Tot_S1_CodB4Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_CodB4Column), value, dt760_122.Tot_S1_CodB4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodB4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodB4Column), dt760_122.Tot_S1_CodB4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodB9() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodB9Column), dt760_122.Tot_S1_CodB9Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_CodB9Column), value, dt760_122.Tot_S1_CodB9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodB9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodB9Column), dt760_122.Tot_S1_CodB9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodC1() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodC1Column), dt760_122.Tot_S1_CodC1Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_CodC1Column), value, dt760_122.Tot_S1_CodC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodC1Column), dt760_122.Tot_S1_CodC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodC2() As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodC2Column), dt760_122.Tot_S1_CodC2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dt760_122.Tot_S1_CodC2Column), value, dt760_122.Tot_S1_CodC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodC2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_122.Tot_S1_CodC2Column), dt760_122.Tot_S1_CodC2Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
