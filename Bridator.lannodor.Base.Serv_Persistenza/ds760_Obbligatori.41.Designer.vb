Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        Public Property TotSalP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotSalPColumn), Me.dt760_032.TotSalPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TotSalPColumn), value, Me.dt760_032.TotSalPColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property TotSalP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotSalPColumn), Me.dt760_032.TotSalPColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property TotCreDimIP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotCreDimIPColumn), Me.dt760_032.TotCreDimIPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TotCreDimIPColumn), value, Me.dt760_032.TotCreDimIPColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property TotCreDimIP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotCreDimIPColumn), Me.dt760_032.TotCreDimIPColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property TotVersIP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotVersIPColumn), Me.dt760_032.TotVersIPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TotVersIPColumn), value, Me.dt760_032.TotVersIPColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property TotVersIP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotVersIPColumn), Me.dt760_032.TotVersIPColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Ac2IrpegP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IrpegPColumn), Me.dt760_032.Ac2IrpegPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac2IrpegPColumn), value, Me.dt760_032.Ac2IrpegPColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Ac2IrpegP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IrpegPColumn), Me.dt760_032.Ac2IrpegPColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Ac2IrapP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IrapPColumn), Me.dt760_032.Ac2IrapPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac2IrapPColumn), value, Me.dt760_032.Ac2IrapPColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Ac2IrapP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IrapPColumn), Me.dt760_032.Ac2IrapPColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Ac2MaggIresP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2MaggIresPColumn), Me.dt760_032.Ac2MaggIresPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac2MaggIresPColumn), value, Me.dt760_032.Ac2MaggIresPColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Ac2MaggIresP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2MaggIresPColumn), Me.dt760_032.Ac2MaggIresPColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property AltreImpIIAccP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.AltreImpIIAccPColumn), Me.dt760_032.AltreImpIIAccPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.AltreImpIIAccPColumn), value, Me.dt760_032.AltreImpIIAccPColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property AltreImpIIAccP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.AltreImpIIAccPColumn), Me.dt760_032.AltreImpIIAccPColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property TotAccIIP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotAccIIPColumn), Me.dt760_032.TotAccIIPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TotAccIIPColumn), value, Me.dt760_032.TotAccIIPColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property TotAccIIP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotAccIIPColumn), Me.dt760_032.TotAccIIPColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property TotCreDimIIP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotCreDimIIPColumn), Me.dt760_032.TotCreDimIIPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TotCreDimIIPColumn), value, Me.dt760_032.TotCreDimIIPColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property TotCreDimIIP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotCreDimIIPColumn), Me.dt760_032.TotCreDimIIPColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property TotVersIIP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotVersIIPColumn), Me.dt760_032.TotVersIIPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TotVersIIPColumn), value, Me.dt760_032.TotVersIIPColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property TotVersIIP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotVersIIPColumn), Me.dt760_032.TotVersIIPColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property TotVersP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotVersPColumn), Me.dt760_032.TotVersPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TotVersPColumn), value, Me.dt760_032.TotVersPColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property TotVersP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotVersPColumn), Me.dt760_032.TotVersPColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property SalIrpegD() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.SalIrpegDColumn), Me.dt760_032.SalIrpegDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.SalIrpegDColumn), value, Me.dt760_032.SalIrpegDColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property SalIrpegD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.SalIrpegDColumn), Me.dt760_032.SalIrpegDColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property SalIrapD() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.SalIrapDColumn), Me.dt760_032.SalIrapDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.SalIrapDColumn), value, Me.dt760_032.SalIrapDColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property SalIrapD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.SalIrapDColumn), Me.dt760_032.SalIrapDColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Ac1IrpegD() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IrpegDColumn), Me.dt760_032.Ac1IrpegDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac1IrpegDColumn), value, Me.dt760_032.Ac1IrpegDColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Ac1IrpegD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IrpegDColumn), Me.dt760_032.Ac1IrpegDColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Ac1IrapD() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IrapDColumn), Me.dt760_032.Ac1IrapDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.Ac1IrapDColumn), value, Me.dt760_032.Ac1IrapDColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property Ac1IrapD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac1IrapDColumn), Me.dt760_032.Ac1IrapDColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property ImpSosQ62SaldoD() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62SaldoDColumn), Me.dt760_032.ImpSosQ62SaldoDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpSosQ62SaldoDColumn), value, Me.dt760_032.ImpSosQ62SaldoDColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property ImpSosQ62SaldoD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62SaldoDColumn), Me.dt760_032.ImpSosQ62SaldoDColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property ImpSosQ62IAccD() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62IAccDColumn), Me.dt760_032.ImpSosQ62IAccDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.ImpSosQ62IAccDColumn), value, Me.dt760_032.ImpSosQ62IAccDColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property ImpSosQ62IAccD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSosQ62IAccDColumn), Me.dt760_032.ImpSosQ62IAccDColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property TotStudiD() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotStudiDColumn), Me.dt760_032.TotStudiDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_032.TotStudiDColumn), value, Me.dt760_032.TotStudiDColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
