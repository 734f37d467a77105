Partial Public Class ds760_032
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_032Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Irap_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_RimbColumn), Me.dt760_032.Irap_RimbColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.Irap_RimbColumn), value, Me.dt760_032.Irap_RimbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Irap_Rimb(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_RimbColumn), Me.dt760_032.Irap_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Irap_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_CompColumn), Me.dt760_032.Irap_CompColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.Irap_CompColumn), value, Me.dt760_032.Irap_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Irap_Comp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_CompColumn), Me.dt760_032.Irap_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Irap_Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_EccColumn), Me.dt760_032.Irap_EccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.Irap_EccColumn), value, Me.dt760_032.Irap_EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Irap_Ecc(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_EccColumn), Me.dt760_032.Irap_EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Irap_CredTra() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_CredTraColumn), Me.dt760_032.Irap_CredTraColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Of Long)(Me(Me.dt760_032.Irap_CredTraColumn), value, Me.dt760_032.Irap_CredTraColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Irap_CredTra(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_032.Irap_CredTraColumn), Me.dt760_032.Irap_CredTraColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SalIrpegP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.SalIrpegPColumn), Me.dt760_032.SalIrpegPColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.SalIrpegPColumn), value, Me.dt760_032.SalIrpegPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SalIrpegP(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.SalIrpegPColumn), Me.dt760_032.SalIrpegPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SalIrapP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.SalIrapPColumn), Me.dt760_032.SalIrapPColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.SalIrapPColumn), value, Me.dt760_032.SalIrapPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SalIrapP(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.SalIrapPColumn), Me.dt760_032.SalIrapPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac1IrpegP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IrpegPColumn), Me.dt760_032.Ac1IrpegPColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.Ac1IrpegPColumn), value, Me.dt760_032.Ac1IrpegPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac1IrpegP(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IrpegPColumn), Me.dt760_032.Ac1IrpegPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac1IrapP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IrapPColumn), Me.dt760_032.Ac1IrapPColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.Ac1IrapPColumn), value, Me.dt760_032.Ac1IrapPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac1IrapP(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IrapPColumn), Me.dt760_032.Ac1IrapPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ62SaldoP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62SaldoPColumn), Me.dt760_032.ImpSosQ62SaldoPColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ62SaldoPColumn), value, Me.dt760_032.ImpSosQ62SaldoPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ62SaldoP(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62SaldoPColumn), Me.dt760_032.ImpSosQ62SaldoPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQ62IAccP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62IAccPColumn), Me.dt760_032.ImpSosQ62IAccPColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.ImpSosQ62IAccPColumn), value, Me.dt760_032.ImpSosQ62IAccPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQ62IAccP(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62IAccPColumn), Me.dt760_032.ImpSosQ62IAccPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltreImpIAccP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.AltreImpIAccPColumn), Me.dt760_032.AltreImpIAccPColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.AltreImpIAccPColumn), value, Me.dt760_032.AltreImpIAccPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreImpIAccP(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.AltreImpIAccPColumn), Me.dt760_032.AltreImpIAccPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotSalP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotSalPColumn), Me.dt760_032.TotSalPColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.TotSalPColumn), value, Me.dt760_032.TotSalPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotSalP(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotSalPColumn), Me.dt760_032.TotSalPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCreDimIP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotCreDimIPColumn), Me.dt760_032.TotCreDimIPColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.TotCreDimIPColumn), value, Me.dt760_032.TotCreDimIPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreDimIP(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotCreDimIPColumn), Me.dt760_032.TotCreDimIPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotVersIP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotVersIPColumn), Me.dt760_032.TotVersIPColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.TotVersIPColumn), value, Me.dt760_032.TotVersIPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotVersIP(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotVersIPColumn), Me.dt760_032.TotVersIPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2IrpegP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IrpegPColumn), Me.dt760_032.Ac2IrpegPColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.Ac2IrpegPColumn), value, Me.dt760_032.Ac2IrpegPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2IrpegP(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IrpegPColumn), Me.dt760_032.Ac2IrpegPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2IrapP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IrapPColumn), Me.dt760_032.Ac2IrapPColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.Ac2IrapPColumn), value, Me.dt760_032.Ac2IrapPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2IrapP(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IrapPColumn), Me.dt760_032.Ac2IrapPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2MaggIresP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2MaggIresPColumn), Me.dt760_032.Ac2MaggIresPColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.Ac2MaggIresPColumn), value, Me.dt760_032.Ac2MaggIresPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2MaggIresP(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2MaggIresPColumn), Me.dt760_032.Ac2MaggIresPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltreImpIIAccP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.AltreImpIIAccPColumn), Me.dt760_032.AltreImpIIAccPColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.AltreImpIIAccPColumn), value, Me.dt760_032.AltreImpIIAccPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreImpIIAccP(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.AltreImpIIAccPColumn), Me.dt760_032.AltreImpIIAccPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotAccIIP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotAccIIPColumn), Me.dt760_032.TotAccIIPColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Of Decimal)(Me(Me.dt760_032.TotAccIIPColumn), value, Me.dt760_032.TotAccIIPColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
