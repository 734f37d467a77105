Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_034Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_034 As _760_034DataTable
        
        Public ReadOnly Property EccAgrRU(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.EccAgrRUColumn), Me.dt760_034.EccAgrRUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ8() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ8Column), Me.dt760_034.ImpSosQ8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ8Column), Value, Me.dt760_034.ImpSosQ8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ8Column), Me.dt760_034.ImpSosQ8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ9() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ9Column), Me.dt760_034.ImpSosQ9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ9Column), Value, Me.dt760_034.ImpSosQ9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ9(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ9Column), Me.dt760_034.ImpSosQ9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ14() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ14Column), Me.dt760_034.ImpSosQ14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ14Column), Value, Me.dt760_034.ImpSosQ14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ14(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ14Column), Me.dt760_034.ImpSosQ14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosIAS() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosIASColumn), Me.dt760_034.ImpSosIASColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosIASColumn), Value, Me.dt760_034.ImpSosIASColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosIAS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosIASColumn), Me.dt760_034.ImpSosIASColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ19_Ires() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ19_IresColumn), Me.dt760_034.ImpSosQ19_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ19_IresColumn), Value, Me.dt760_034.ImpSosQ19_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ19_Ires(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ19_IresColumn), Me.dt760_034.ImpSosQ19_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ20() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ20Column), Me.dt760_034.ImpSosQ20Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ20Column), Value, Me.dt760_034.ImpSosQ20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ20Column), Me.dt760_034.ImpSosQ20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ24() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ24Column), Me.dt760_034.ImpSosQ24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ24Column), Value, Me.dt760_034.ImpSosQ24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ24Column), Me.dt760_034.ImpSosQ24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ25c4() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ25c4Column), Me.dt760_034.ImpSosQ25c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ25c4Column), Value, Me.dt760_034.ImpSosQ25c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ25c4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ25c4Column), Me.dt760_034.ImpSosQ25c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ25c6() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ25c6Column), Me.dt760_034.ImpSosQ25c6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ25c6Column), Value, Me.dt760_034.ImpSosQ25c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ25c6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ25c6Column), Me.dt760_034.ImpSosQ25c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ28() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ28Column), Me.dt760_034.ImpSosQ28Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ28Column), Value, Me.dt760_034.ImpSosQ28Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ28(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ28Column), Me.dt760_034.ImpSosQ28Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ37() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ37Column), Me.dt760_034.ImpSosQ37Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ37Column), Value, Me.dt760_034.ImpSosQ37Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ37(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ37Column), Me.dt760_034.ImpSosQ37Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ38c2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ38c2Column), Me.dt760_034.ImpSosQ38c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ38c2Column), Value, Me.dt760_034.ImpSosQ38c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ38c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ38c2Column), Me.dt760_034.ImpSosQ38c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ42() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ42Column), Me.dt760_034.ImpSosQ42Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ42Column), Value, Me.dt760_034.ImpSosQ42Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ42(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ42Column), Me.dt760_034.ImpSosQ42Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ48Saldo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ48SaldoColumn), Me.dt760_034.ImpSosQ48SaldoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ48SaldoColumn), Value, Me.dt760_034.ImpSosQ48SaldoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ48Saldo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ48SaldoColumn), Me.dt760_034.ImpSosQ48SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ48IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ48IAccColumn), Me.dt760_034.ImpSosQ48IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ48IAccColumn), Value, Me.dt760_034.ImpSosQ48IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ48IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ48IAccColumn), Me.dt760_034.ImpSosQ48IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ49Saldo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ49SaldoColumn), Me.dt760_034.ImpSosQ49SaldoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ49SaldoColumn), Value, Me.dt760_034.ImpSosQ49SaldoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ49Saldo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ49SaldoColumn), Me.dt760_034.ImpSosQ49SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ49IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ49IAccColumn), Me.dt760_034.ImpSosQ49IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_034.ImpSosQ49IAccColumn), Value, Me.dt760_034.ImpSosQ49IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ49IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ49IAccColumn), Me.dt760_034.ImpSosQ49IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
