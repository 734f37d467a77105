Partial Public Class ds760_003
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_003Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property BILANCI_AltriDeb() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.BILANCI_AltriDebColumn), Me.dt760_003.BILANCI_AltriDebColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.BILANCI_AltriDebColumn), value, Me.dt760_003.BILANCI_AltriDebColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BILANCI_AltriDeb(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.BILANCI_AltriDebColumn), Me.dt760_003.BILANCI_AltriDebColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BILANCI_RatRiscPass() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.BILANCI_RatRiscPassColumn), Me.dt760_003.BILANCI_RatRiscPassColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.BILANCI_RatRiscPassColumn), value, Me.dt760_003.BILANCI_RatRiscPassColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BILANCI_RatRiscPass(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.BILANCI_RatRiscPassColumn), Me.dt760_003.BILANCI_RatRiscPassColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotPassivo() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.TotPassivoColumn), Me.dt760_003.TotPassivoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.TotPassivoColumn), value, Me.dt760_003.TotPassivoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotPassivo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.TotPassivoColumn), Me.dt760_003.TotPassivoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Quadratura() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_003.QuadraturaColumn), Me.dt760_003.QuadraturaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.QuadraturaColumn), value, Me.dt760_003.QuadraturaColumn.ColumnName)
            End Set
        End Property
        
        Public Property F118_c1_Tot() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F118_c1_TotColumn), Me.dt760_003.F118_c1_TotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F118_c1_TotColumn), value, Me.dt760_003.F118_c1_TotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F118_c1_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F118_c1_TotColumn), Me.dt760_003.F118_c1_TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F118_c2_Tot() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F118_c2_TotColumn), Me.dt760_003.F118_c2_TotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F118_c2_TotColumn), value, Me.dt760_003.F118_c2_TotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F118_c2_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F118_c2_TotColumn), Me.dt760_003.F118_c2_TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F118_c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F118_c3Column), Me.dt760_003.F118_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F118_c3Column), value, Me.dt760_003.F118_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F118_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F118_c3Column), Me.dt760_003.F118_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F118_c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F118_c4Column), Me.dt760_003.F118_c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F118_c4Column), value, Me.dt760_003.F118_c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F118_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F118_c4Column), Me.dt760_003.F118_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F118_c5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F118_c5Column), Me.dt760_003.F118_c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F118_c5Column), value, Me.dt760_003.F118_c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F118_c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F118_c5Column), Me.dt760_003.F118_c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F118_c6() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F118_c6Column), Me.dt760_003.F118_c6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F118_c6Column), value, Me.dt760_003.F118_c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F118_c6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F118_c6Column), Me.dt760_003.F118_c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F119_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F119_c1Column), Me.dt760_003.F119_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F119_c1Column), value, Me.dt760_003.F119_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F119_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F119_c1Column), Me.dt760_003.F119_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F119_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F119_c2Column), Me.dt760_003.F119_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F119_c2Column), value, Me.dt760_003.F119_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F119_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F119_c2Column), Me.dt760_003.F119_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F119_c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F119_c3Column), Me.dt760_003.F119_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F119_c3Column), value, Me.dt760_003.F119_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F119_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F119_c3Column), Me.dt760_003.F119_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F119_c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F119_c4Column), Me.dt760_003.F119_c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F119_c4Column), value, Me.dt760_003.F119_c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F119_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F119_c4Column), Me.dt760_003.F119_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F119_c5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F119_c5Column), Me.dt760_003.F119_c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F119_c5Column), value, Me.dt760_003.F119_c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F119_c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F119_c5Column), Me.dt760_003.F119_c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F119_c6() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F119_c6Column), Me.dt760_003.F119_c6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F119_c6Column), value, Me.dt760_003.F119_c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F119_c6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F119_c6Column), Me.dt760_003.F119_c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F119_c7() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F119_c7Column), Me.dt760_003.F119_c7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F119_c7Column), value, Me.dt760_003.F119_c7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F119_c7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F119_c7Column), Me.dt760_003.F119_c7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F120_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F120_c1Column), Me.dt760_003.F120_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F120_c1Column), value, Me.dt760_003.F120_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F120_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F120_c1Column), Me.dt760_003.F120_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F120_c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F120_c2Column), Me.dt760_003.F120_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F120_c2Column), value, Me.dt760_003.F120_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F120_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F120_c2Column), Me.dt760_003.F120_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F120_c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_003.F120_c3Column), Me.dt760_003.F120_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.F120_c3Column), value, Me.dt760_003.F120_c3Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class
