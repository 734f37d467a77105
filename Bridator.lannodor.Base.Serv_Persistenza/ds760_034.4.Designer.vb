Partial Public Class ds760_034
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_034Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property TassPlusvIntFin() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.TassPlusvIntFinColumn), Me.dt760_034.TassPlusvIntFinColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.TassPlusvIntFinColumn), value, Me.dt760_034.TassPlusvIntFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TassPlusvIntFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.TassPlusvIntFinColumn), Me.dt760_034.TassPlusvIntFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TassPlusvSocConc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.TassPlusvSocConcColumn), Me.dt760_034.TassPlusvSocConcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.TassPlusvSocConcColumn), value, Me.dt760_034.TassPlusvSocConcColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TassPlusvSocConc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.TassPlusvSocConcColumn), Me.dt760_034.TassPlusvSocConcColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TassPlusvAdd() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.TassPlusvAddColumn), Me.dt760_034.TassPlusvAddColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.TassPlusvAddColumn), value, Me.dt760_034.TassPlusvAddColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TassPlusvAdd(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.TassPlusvAddColumn), Me.dt760_034.TassPlusvAddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosT() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.ImpSosTColumn), Me.dt760_034.ImpSosTColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.ImpSosTColumn), value, Me.dt760_034.ImpSosTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosT(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.ImpSosTColumn), Me.dt760_034.ImpSosTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosM() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.ImpSosMColumn), Me.dt760_034.ImpSosMColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.ImpSosMColumn), value, Me.dt760_034.ImpSosMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.ImpSosMColumn), Me.dt760_034.ImpSosMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosM4() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.ImpSosM4Column), Me.dt760_034.ImpSosM4Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.ImpSosM4Column), value, Me.dt760_034.ImpSosM4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosM4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.ImpSosM4Column), Me.dt760_034.ImpSosM4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosM5() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.ImpSosM5Column), Me.dt760_034.ImpSosM5Column.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.ImpSosM5Column), value, Me.dt760_034.ImpSosM5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosM5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.ImpSosM5Column), Me.dt760_034.ImpSosM5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosMSezII() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.ImpSosMSezIIColumn), Me.dt760_034.ImpSosMSezIIColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.ImpSosMSezIIColumn), value, Me.dt760_034.ImpSosMSezIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosMSezII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.ImpSosMSezIIColumn), Me.dt760_034.ImpSosMSezIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac1QuadroM() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.Ac1QuadroMColumn), Me.dt760_034.Ac1QuadroMColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.Ac1QuadroMColumn), value, Me.dt760_034.Ac1QuadroMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac1QuadroM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.Ac1QuadroMColumn), Me.dt760_034.Ac1QuadroMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosMRataI() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.ImpSosMRataIColumn), Me.dt760_034.ImpSosMRataIColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.ImpSosMRataIColumn), value, Me.dt760_034.ImpSosMRataIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosMRataI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.ImpSosMRataIColumn), Me.dt760_034.ImpSosMRataIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotAdegua() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.TotAdeguaColumn), Me.dt760_034.TotAdeguaColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.TotAdeguaColumn), value, Me.dt760_034.TotAdeguaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotAdegua(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.TotAdeguaColumn), Me.dt760_034.TotAdeguaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IvaStudi_E() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.IvaStudi_EColumn), Me.dt760_034.IvaStudi_EColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.IvaStudi_EColumn), value, Me.dt760_034.IvaStudi_EColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IvaStudi_E(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.IvaStudi_EColumn), Me.dt760_034.IvaStudi_EColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IvaStudi_F() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.IvaStudi_FColumn), Me.dt760_034.IvaStudi_FColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.IvaStudi_FColumn), value, Me.dt760_034.IvaStudi_FColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IvaStudi_F(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.IvaStudi_FColumn), Me.dt760_034.IvaStudi_FColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IvaStudi_G() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.IvaStudi_GColumn), Me.dt760_034.IvaStudi_GColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.IvaStudi_GColumn), value, Me.dt760_034.IvaStudi_GColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IvaStudi_G(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.IvaStudi_GColumn), Me.dt760_034.IvaStudi_GColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotStudi() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.TotStudiColumn), Me.dt760_034.TotStudiColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.TotStudiColumn), value, Me.dt760_034.TotStudiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotStudi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.TotStudiColumn), Me.dt760_034.TotStudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DirCamPrinc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.DirCamPrincColumn), Me.dt760_034.DirCamPrincColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.DirCamPrincColumn), value, Me.dt760_034.DirCamPrincColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DirCamPrinc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.DirCamPrincColumn), Me.dt760_034.DirCamPrincColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DirCamUniLoc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.DirCamUniLocColumn), Me.dt760_034.DirCamUniLocColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.DirCamUniLocColumn), value, Me.dt760_034.DirCamUniLocColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DirCamUniLoc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.DirCamUniLocColumn), Me.dt760_034.DirCamUniLocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DirCamTot() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.DirCamTotColumn), Me.dt760_034.DirCamTotColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.DirCamTotColumn), value, Me.dt760_034.DirCamTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DirCamTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.DirCamTotColumn), Me.dt760_034.DirCamTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpostaRM() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dt760_034.ImpostaRMColumn), Me.dt760_034.ImpostaRMColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dt760_034.ImpostaRMColumn), value, Me.dt760_034.ImpostaRMColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
