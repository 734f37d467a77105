Option Strict Off
Option Explicit On

Partial Public Class ds760_032
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_032Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ImpSosQ43IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSosQ43IAccColumn), Me.dt760_032.ImpSosQ43IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.ImpSosQ43IAccColumn), value, Me.dt760_032.ImpSosQ43IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ43IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSosQ43IAccColumn), Me.dt760_032.ImpSosQ43IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccVersVS() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.EccVersVSColumn), Me.dt760_032.EccVersVSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.EccVersVSColumn), value, Me.dt760_032.EccVersVSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccVersVS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.EccVersVSColumn), Me.dt760_032.EccVersVSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosT() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSosTColumn), Me.dt760_032.ImpSosTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.ImpSosTColumn), value, Me.dt760_032.ImpSosTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosT(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSosTColumn), Me.dt760_032.ImpSosTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosT29() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSosT29Column), Me.dt760_032.ImpSosT29Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.ImpSosT29Column), value, Me.dt760_032.ImpSosT29Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosT29(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSosT29Column), Me.dt760_032.ImpSosT29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosT39() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSosT39Column), Me.dt760_032.ImpSosT39Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.ImpSosT39Column), value, Me.dt760_032.ImpSosT39Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosT39(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSosT39Column), Me.dt760_032.ImpSosT39Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosM() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSosMColumn), Me.dt760_032.ImpSosMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.ImpSosMColumn), value, Me.dt760_032.ImpSosMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSosMColumn), Me.dt760_032.ImpSosMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosM4() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSosM4Column), Me.dt760_032.ImpSosM4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.ImpSosM4Column), value, Me.dt760_032.ImpSosM4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosM4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSosM4Column), Me.dt760_032.ImpSosM4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosM5() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSosM5Column), Me.dt760_032.ImpSosM5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.ImpSosM5Column), value, Me.dt760_032.ImpSosM5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosM5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSosM5Column), Me.dt760_032.ImpSosM5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosMSezII() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSosMSezIIColumn), Me.dt760_032.ImpSosMSezIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.ImpSosMSezIIColumn), value, Me.dt760_032.ImpSosMSezIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosMSezII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpSosMSezIIColumn), Me.dt760_032.ImpSosMSezIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac1QuadroM() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.Ac1QuadroMColumn), Me.dt760_032.Ac1QuadroMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.Ac1QuadroMColumn), value, Me.dt760_032.Ac1QuadroMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac1QuadroM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.Ac1QuadroMColumn), Me.dt760_032.Ac1QuadroMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotAdegua() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.TotAdeguaColumn), Me.dt760_032.TotAdeguaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.TotAdeguaColumn), value, Me.dt760_032.TotAdeguaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotAdegua(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.TotAdeguaColumn), Me.dt760_032.TotAdeguaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IvaStudi_E() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.IvaStudi_EColumn), Me.dt760_032.IvaStudi_EColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.IvaStudi_EColumn), value, Me.dt760_032.IvaStudi_EColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IvaStudi_E(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.IvaStudi_EColumn), Me.dt760_032.IvaStudi_EColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IvaStudi_F() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.IvaStudi_FColumn), Me.dt760_032.IvaStudi_FColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.IvaStudi_FColumn), value, Me.dt760_032.IvaStudi_FColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IvaStudi_F(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.IvaStudi_FColumn), Me.dt760_032.IvaStudi_FColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IvaStudi_G() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.IvaStudi_GColumn), Me.dt760_032.IvaStudi_GColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.IvaStudi_GColumn), value, Me.dt760_032.IvaStudi_GColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IvaStudi_G(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.IvaStudi_GColumn), Me.dt760_032.IvaStudi_GColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotStudi() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.TotStudiColumn), Me.dt760_032.TotStudiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.TotStudiColumn), value, Me.dt760_032.TotStudiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotStudi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.TotStudiColumn), Me.dt760_032.TotStudiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DirCamPrinc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.DirCamPrincColumn), Me.dt760_032.DirCamPrincColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.DirCamPrincColumn), value, Me.dt760_032.DirCamPrincColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DirCamPrinc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.DirCamPrincColumn), Me.dt760_032.DirCamPrincColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DirCamUniLoc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.DirCamUniLocColumn), Me.dt760_032.DirCamUniLocColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.DirCamUniLocColumn), value, Me.dt760_032.DirCamUniLocColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DirCamUniLoc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.DirCamUniLocColumn), Me.dt760_032.DirCamUniLocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DirCamTot() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.DirCamTotColumn), Me.dt760_032.DirCamTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.DirCamTotColumn), value, Me.dt760_032.DirCamTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DirCamTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.DirCamTotColumn), Me.dt760_032.DirCamTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpostaRM() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_032.ImpostaRMColumn), Me.dt760_032.ImpostaRMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_032.ImpostaRMColumn), value, Me.dt760_032.ImpostaRMColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
