Partial Public Class ds760_289
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_289Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property NE12_EccImpEstc4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE12_EccImpEstc4Column), Me.dt760_289.NE12_EccImpEstc4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE12_EccImpEstc4Column), value, Me.dt760_289.NE12_EccImpEstc4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE12_EccImpEstc4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE12_EccImpEstc4Column), Me.dt760_289.NE12_EccImpEstc4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE12_EccImpEstc5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE12_EccImpEstc5Column), Me.dt760_289.NE12_EccImpEstc5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE12_EccImpEstc5Column), value, Me.dt760_289.NE12_EccImpEstc5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE12_EccImpEstc5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE12_EccImpEstc5Column), Me.dt760_289.NE12_EccImpEstc5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE12_EccImpEstc6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE12_EccImpEstc6Column), Me.dt760_289.NE12_EccImpEstc6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE12_EccImpEstc6Column), value, Me.dt760_289.NE12_EccImpEstc6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE12_EccImpEstc6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE12_EccImpEstc6Column), Me.dt760_289.NE12_EccImpEstc6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE12_EccImpEstc7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE12_EccImpEstc7Column), Me.dt760_289.NE12_EccImpEstc7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE12_EccImpEstc7Column), value, Me.dt760_289.NE12_EccImpEstc7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE12_EccImpEstc7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE12_EccImpEstc7Column), Me.dt760_289.NE12_EccImpEstc7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE12_EccImpEstc8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE12_EccImpEstc8Column), Me.dt760_289.NE12_EccImpEstc8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE12_EccImpEstc8Column), value, Me.dt760_289.NE12_EccImpEstc8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE12_EccImpEstc8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE12_EccImpEstc8Column), Me.dt760_289.NE12_EccImpEstc8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE12_EccImpEstc9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE12_EccImpEstc9Column), Me.dt760_289.NE12_EccImpEstc9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE12_EccImpEstc9Column), value, Me.dt760_289.NE12_EccImpEstc9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE12_EccImpEstc9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE12_EccImpEstc9Column), Me.dt760_289.NE12_EccImpEstc9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE13_ImpNazResc2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE13_ImpNazResc2Column), Me.dt760_289.NE13_ImpNazResc2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE13_ImpNazResc2Column), value, Me.dt760_289.NE13_ImpNazResc2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE13_ImpNazResc2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE13_ImpNazResc2Column), Me.dt760_289.NE13_ImpNazResc2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE13_ImpNazResc3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE13_ImpNazResc3Column), Me.dt760_289.NE13_ImpNazResc3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE13_ImpNazResc3Column), value, Me.dt760_289.NE13_ImpNazResc3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE13_ImpNazResc3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE13_ImpNazResc3Column), Me.dt760_289.NE13_ImpNazResc3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE13_ImpNazResc4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE13_ImpNazResc4Column), Me.dt760_289.NE13_ImpNazResc4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE13_ImpNazResc4Column), value, Me.dt760_289.NE13_ImpNazResc4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE13_ImpNazResc4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE13_ImpNazResc4Column), Me.dt760_289.NE13_ImpNazResc4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE13_ImpNazResc5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE13_ImpNazResc5Column), Me.dt760_289.NE13_ImpNazResc5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE13_ImpNazResc5Column), value, Me.dt760_289.NE13_ImpNazResc5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE13_ImpNazResc5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE13_ImpNazResc5Column), Me.dt760_289.NE13_ImpNazResc5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE13_ImpNazResc6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE13_ImpNazResc6Column), Me.dt760_289.NE13_ImpNazResc6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE13_ImpNazResc6Column), value, Me.dt760_289.NE13_ImpNazResc6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE13_ImpNazResc6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE13_ImpNazResc6Column), Me.dt760_289.NE13_ImpNazResc6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE13_ImpNazResc7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE13_ImpNazResc7Column), Me.dt760_289.NE13_ImpNazResc7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE13_ImpNazResc7Column), value, Me.dt760_289.NE13_ImpNazResc7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE13_ImpNazResc7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE13_ImpNazResc7Column), Me.dt760_289.NE13_ImpNazResc7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE13_ImpNazResc8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE13_ImpNazResc8Column), Me.dt760_289.NE13_ImpNazResc8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE13_ImpNazResc8Column), value, Me.dt760_289.NE13_ImpNazResc8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE13_ImpNazResc8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE13_ImpNazResc8Column), Me.dt760_289.NE13_ImpNazResc8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE13_ImpNazResc9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE13_ImpNazResc9Column), Me.dt760_289.NE13_ImpNazResc9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE13_ImpNazResc9Column), value, Me.dt760_289.NE13_ImpNazResc9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE13_ImpNazResc9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE13_ImpNazResc9Column), Me.dt760_289.NE13_ImpNazResc9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE14_ImpEstResc2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE14_ImpEstResc2Column), Me.dt760_289.NE14_ImpEstResc2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE14_ImpEstResc2Column), value, Me.dt760_289.NE14_ImpEstResc2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE14_ImpEstResc2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE14_ImpEstResc2Column), Me.dt760_289.NE14_ImpEstResc2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE14_ImpEstResc3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE14_ImpEstResc3Column), Me.dt760_289.NE14_ImpEstResc3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE14_ImpEstResc3Column), value, Me.dt760_289.NE14_ImpEstResc3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE14_ImpEstResc3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE14_ImpEstResc3Column), Me.dt760_289.NE14_ImpEstResc3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE14_ImpEstResc4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE14_ImpEstResc4Column), Me.dt760_289.NE14_ImpEstResc4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE14_ImpEstResc4Column), value, Me.dt760_289.NE14_ImpEstResc4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE14_ImpEstResc4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE14_ImpEstResc4Column), Me.dt760_289.NE14_ImpEstResc4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE14_ImpEstResc5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE14_ImpEstResc5Column), Me.dt760_289.NE14_ImpEstResc5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE14_ImpEstResc5Column), value, Me.dt760_289.NE14_ImpEstResc5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE14_ImpEstResc5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE14_ImpEstResc5Column), Me.dt760_289.NE14_ImpEstResc5Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
