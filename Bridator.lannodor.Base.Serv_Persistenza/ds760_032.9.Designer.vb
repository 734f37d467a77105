Partial Public Class ds760_032
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_032Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ImpSosAgr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosAgrColumn), Me.dt760_032.ImpSosAgrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosAgrColumn), value, Me.dt760_032.ImpSosAgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosAgr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosAgrColumn), Me.dt760_032.ImpSosAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccVersTS() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.EccVersTSColumn), Me.dt760_032.EccVersTSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.EccVersTSColumn), value, Me.dt760_032.EccVersTSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccVersTS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.EccVersTSColumn), Me.dt760_032.EccVersTSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccAgrRU() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.EccAgrRUColumn), Me.dt760_032.EccAgrRUColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.EccAgrRUColumn), value, Me.dt760_032.EccAgrRUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccAgrRU(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.EccAgrRUColumn), Me.dt760_032.EccAgrRUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ8() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ8Column), Me.dt760_032.ImpSosQ8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosQ8Column), value, Me.dt760_032.ImpSosQ8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ8Column), Me.dt760_032.ImpSosQ8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ9() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ9Column), Me.dt760_032.ImpSosQ9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosQ9Column), value, Me.dt760_032.ImpSosQ9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ9(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ9Column), Me.dt760_032.ImpSosQ9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ14() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ14Column), Me.dt760_032.ImpSosQ14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosQ14Column), value, Me.dt760_032.ImpSosQ14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ14Column), Me.dt760_032.ImpSosQ14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosIAS() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosIASColumn), Me.dt760_032.ImpSosIASColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosIASColumn), value, Me.dt760_032.ImpSosIASColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosIAS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosIASColumn), Me.dt760_032.ImpSosIASColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ19() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ19Column), Me.dt760_032.ImpSosQ19Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosQ19Column), value, Me.dt760_032.ImpSosQ19Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ19(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ19Column), Me.dt760_032.ImpSosQ19Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ19_Ires() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ19_IresColumn), Me.dt760_032.ImpSosQ19_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosQ19_IresColumn), value, Me.dt760_032.ImpSosQ19_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ19_Ires(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ19_IresColumn), Me.dt760_032.ImpSosQ19_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ20Column), Me.dt760_032.ImpSosQ20Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosQ20Column), value, Me.dt760_032.ImpSosQ20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ20Column), Me.dt760_032.ImpSosQ20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ24() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ24Column), Me.dt760_032.ImpSosQ24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosQ24Column), value, Me.dt760_032.ImpSosQ24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ24Column), Me.dt760_032.ImpSosQ24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ25c4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ25c4Column), Me.dt760_032.ImpSosQ25c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosQ25c4Column), value, Me.dt760_032.ImpSosQ25c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ25c4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ25c4Column), Me.dt760_032.ImpSosQ25c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ25c6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ25c6Column), Me.dt760_032.ImpSosQ25c6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosQ25c6Column), value, Me.dt760_032.ImpSosQ25c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ25c6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ25c6Column), Me.dt760_032.ImpSosQ25c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ28() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ28Column), Me.dt760_032.ImpSosQ28Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosQ28Column), value, Me.dt760_032.ImpSosQ28Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ28(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ28Column), Me.dt760_032.ImpSosQ28Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ37() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ37Column), Me.dt760_032.ImpSosQ37Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosQ37Column), value, Me.dt760_032.ImpSosQ37Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ37(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ37Column), Me.dt760_032.ImpSosQ37Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ38c2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ38c2Column), Me.dt760_032.ImpSosQ38c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosQ38c2Column), value, Me.dt760_032.ImpSosQ38c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ38c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ38c2Column), Me.dt760_032.ImpSosQ38c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ42() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ42Column), Me.dt760_032.ImpSosQ42Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosQ42Column), value, Me.dt760_032.ImpSosQ42Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ42(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ42Column), Me.dt760_032.ImpSosQ42Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ49Saldo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ49SaldoColumn), Me.dt760_032.ImpSosQ49SaldoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosQ49SaldoColumn), value, Me.dt760_032.ImpSosQ49SaldoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ49Saldo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ49SaldoColumn), Me.dt760_032.ImpSosQ49SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ49IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ49IAccColumn), Me.dt760_032.ImpSosQ49IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSosQ49IAccColumn), value, Me.dt760_032.ImpSosQ49IAccColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
