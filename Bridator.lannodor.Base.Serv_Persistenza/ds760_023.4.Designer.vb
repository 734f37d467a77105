Partial Public Class ds760_023
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_023Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property Q21c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q21c5Column), Me.dt760_023.Q21c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q22c1 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q22c1Column), Me.dt760_023.Q22c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q22c1Column), value, Me.dt760_023.Q22c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q22c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q22c1Column), Me.dt760_023.Q22c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q22c2 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q22c2Column), Me.dt760_023.Q22c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q22c2Column), value, Me.dt760_023.Q22c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q22c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q22c2Column), Me.dt760_023.Q22c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q22c3 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q22c3Column), Me.dt760_023.Q22c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q22c3Column), value, Me.dt760_023.Q22c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q22c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q22c3Column), Me.dt760_023.Q22c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q22c5 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q22c5Column), Me.dt760_023.Q22c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q22c5Column), value, Me.dt760_023.Q22c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q22c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q22c5Column), Me.dt760_023.Q22c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q23 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q23Column), Me.dt760_023.Q23Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q23Column), value, Me.dt760_023.Q23Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q23Column), Me.dt760_023.Q23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q24 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q24Column), Me.dt760_023.Q24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q24Column), value, Me.dt760_023.Q24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q24Column), Me.dt760_023.Q24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q24IIRata As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q24IIRataColumn), Me.dt760_023.Q24IIRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q24IIRataColumn), value, Me.dt760_023.Q24IIRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q24IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q24IIRataColumn), Me.dt760_023.Q24IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q24IIRataInt As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q24IIRataIntColumn), Me.dt760_023.Q24IIRataIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q24IIRataIntColumn), value, Me.dt760_023.Q24IIRataIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q24IIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q24IIRataIntColumn), Me.dt760_023.Q24IIRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q24IIRataTot As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q24IIRataTotColumn), Me.dt760_023.Q24IIRataTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q24IIRataTotColumn), value, Me.dt760_023.Q24IIRataTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q24IIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q24IIRataTotColumn), Me.dt760_023.Q24IIRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q24IIIRata As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q24IIIRataColumn), Me.dt760_023.Q24IIIRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q24IIIRataColumn), value, Me.dt760_023.Q24IIIRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q24IIIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q24IIIRataColumn), Me.dt760_023.Q24IIIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q24IIIRataInt As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q24IIIRataIntColumn), Me.dt760_023.Q24IIIRataIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q24IIIRataIntColumn), value, Me.dt760_023.Q24IIIRataIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q24IIIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q24IIIRataIntColumn), Me.dt760_023.Q24IIIRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q24IIIRataTot As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q24IIIRataTotColumn), Me.dt760_023.Q24IIIRataTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q24IIIRataTotColumn), value, Me.dt760_023.Q24IIIRataTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q24IIIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q24IIIRataTotColumn), Me.dt760_023.Q24IIIRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q25c1 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q25c1Column), Me.dt760_023.Q25c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q25c1Column), value, Me.dt760_023.Q25c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q25c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q25c1Column), Me.dt760_023.Q25c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q25c2 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q25c2Column), Me.dt760_023.Q25c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q25c2Column), value, Me.dt760_023.Q25c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q25c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q25c2Column), Me.dt760_023.Q25c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q25c3 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q25c3Column), Me.dt760_023.Q25c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q25c3Column), value, Me.dt760_023.Q25c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q25c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q25c3Column), Me.dt760_023.Q25c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q25c4 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q25c4Column), Me.dt760_023.Q25c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q25c4Column), value, Me.dt760_023.Q25c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q25c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q25c4Column), Me.dt760_023.Q25c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q25c5 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q25c5Column), Me.dt760_023.Q25c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q25c5Column), value, Me.dt760_023.Q25c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q25c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q25c5Column), Me.dt760_023.Q25c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q25c6 As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q25c6Column), Me.dt760_023.Q25c6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.Q25c6Column), value, Me.dt760_023.Q25c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q25c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q25c6Column), Me.dt760_023.Q25c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumMod_VIB As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_023.NumMod_VIBColumn), Me.dt760_023.NumMod_VIBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_023.NumMod_VIBColumn), value, Me.dt760_023.NumMod_VIBColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
