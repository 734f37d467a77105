Option Strict Off
Option Explicit On


Partial Public Class ds760_087
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_087Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_087 As _760_087DataTable
        
        Public ReadOnly Property A_Tariffa(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_TariffaColumn), dt760_087.A_TariffaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_Compenso() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_CompensoColumn), dt760_087.A_CompensoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.A_CompensoColumn), value, dt760_087.A_CompensoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_Compenso(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_CompensoColumn), dt760_087.A_CompensoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_ImpQuoStudi() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_ImpQuoStudiColumn), dt760_087.A_ImpQuoStudiColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.A_ImpQuoStudiColumn), value, dt760_087.A_ImpQuoStudiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_ImpQuoStudi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_ImpQuoStudiColumn), dt760_087.A_ImpQuoStudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_IresIAcc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_IresIAccColumn), dt760_087.A_IresIAccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.A_IresIAccColumn), value, dt760_087.A_IresIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_IresIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_IresIAccColumn), dt760_087.A_IresIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_IresIIAcc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_IresIIAccColumn), dt760_087.A_IresIIAccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.A_IresIIAccColumn), value, dt760_087.A_IresIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_IresIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_IresIIAccColumn), dt760_087.A_IresIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_IrapIAcc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_IrapIAccColumn), dt760_087.A_IrapIAccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.A_IrapIAccColumn), value, dt760_087.A_IrapIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_IrapIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_IrapIAccColumn), dt760_087.A_IrapIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_IrapIIAcc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_IrapIIAccColumn), dt760_087.A_IrapIIAccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.A_IrapIIAccColumn), value, dt760_087.A_IrapIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_IrapIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_IrapIIAccColumn), dt760_087.A_IrapIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_MaggIresIAcc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_MaggIresIAccColumn), dt760_087.A_MaggIresIAccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.A_MaggIresIAccColumn), value, dt760_087.A_MaggIresIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_MaggIresIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_MaggIresIAccColumn), dt760_087.A_MaggIresIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_MaggIresIIAcc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_MaggIresIIAccColumn), dt760_087.A_MaggIresIIAccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.A_MaggIresIIAccColumn), value, dt760_087.A_MaggIresIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_MaggIresIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_MaggIresIIAccColumn), dt760_087.A_MaggIresIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_EticaIAcc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_EticaIAccColumn), dt760_087.A_EticaIAccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.A_EticaIAccColumn), value, dt760_087.A_EticaIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_EticaIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_EticaIAccColumn), dt760_087.A_EticaIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_EticaIIAcc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_EticaIIAccColumn), dt760_087.A_EticaIIAccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.A_EticaIIAccColumn), value, dt760_087.A_EticaIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_EticaIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_EticaIIAccColumn), dt760_087.A_EticaIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_RedEstIAcc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_RedEstIAccColumn), dt760_087.A_RedEstIAccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.A_RedEstIAccColumn), value, dt760_087.A_RedEstIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_RedEstIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_RedEstIAccColumn), dt760_087.A_RedEstIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_RedEstIIAcc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_RedEstIIAccColumn), dt760_087.A_RedEstIIAccColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.A_RedEstIIAccColumn), value, dt760_087.A_RedEstIIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_RedEstIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_RedEstIIAccColumn), dt760_087.A_RedEstIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_ImpQuoInvioDicRed() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_ImpQuoInvioDicRedColumn), dt760_087.A_ImpQuoInvioDicRedColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.A_ImpQuoInvioDicRedColumn), value, dt760_087.A_ImpQuoInvioDicRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_ImpQuoInvioDicRed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_ImpQuoInvioDicRedColumn), dt760_087.A_ImpQuoInvioDicRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property A_ImpQuoInvioDicIrap() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_ImpQuoInvioDicIrapColumn), dt760_087.A_ImpQuoInvioDicIrapColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.A_ImpQuoInvioDicIrapColumn), value, dt760_087.A_ImpQuoInvioDicIrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property A_ImpQuoInvioDicIrap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.A_ImpQuoInvioDicIrapColumn), dt760_087.A_ImpQuoInvioDicIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property B_ReddEuro() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.B_ReddEuroColumn), dt760_087.B_ReddEuroColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.B_ReddEuroColumn), value, dt760_087.B_ReddEuroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property B_ReddEuro(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.B_ReddEuroColumn), dt760_087.B_ReddEuroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property B_Perc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.B_PercColumn), dt760_087.B_PercColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.B_PercColumn), value, dt760_087.B_PercColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property B_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.B_PercColumn), dt760_087.B_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property B_Minimo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.B_MinimoColumn), dt760_087.B_MinimoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.B_MinimoColumn), value, dt760_087.B_MinimoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property B_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.B_MinimoColumn), dt760_087.B_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property B_Massimo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.B_MassimoColumn), dt760_087.B_MassimoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_087.B_MassimoColumn), value, dt760_087.B_MassimoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property B_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_087.B_MassimoColumn), dt760_087.B_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
