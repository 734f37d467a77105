Option Strict Off
Option Explicit On

Partial Public Class ds760_034
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_034Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property ImpostaRM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpostaRMColumn), Me.dt760_034.ImpostaRMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpostaRM_IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpostaRM_IAccColumn), Me.dt760_034.ImpostaRM_IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.ImpostaRM_IAccColumn), value, Me.dt760_034.ImpostaRM_IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpostaRM_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpostaRM_IAccColumn), Me.dt760_034.ImpostaRM_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotSal() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.TotSalColumn), Me.dt760_034.TotSalColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.TotSalColumn), value, Me.dt760_034.TotSalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotSal(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.TotSalColumn), Me.dt760_034.TotSalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2Irpeg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2IrpegColumn), Me.dt760_034.Ac2IrpegColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.Ac2IrpegColumn), value, Me.dt760_034.Ac2IrpegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2Irpeg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2IrpegColumn), Me.dt760_034.Ac2IrpegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2Irap() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2IrapColumn), Me.dt760_034.Ac2IrapColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.Ac2IrapColumn), value, Me.dt760_034.Ac2IrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2Irap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2IrapColumn), Me.dt760_034.Ac2IrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2QuadroM() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2QuadroMColumn), Me.dt760_034.Ac2QuadroMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.Ac2QuadroMColumn), value, Me.dt760_034.Ac2QuadroMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2QuadroM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2QuadroMColumn), Me.dt760_034.Ac2QuadroMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2Q48() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2Q48Column), Me.dt760_034.Ac2Q48Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.Ac2Q48Column), value, Me.dt760_034.Ac2Q48Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2Q48(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2Q48Column), Me.dt760_034.Ac2Q48Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2Q49() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2Q49Column), Me.dt760_034.Ac2Q49Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.Ac2Q49Column), value, Me.dt760_034.Ac2Q49Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2Q49(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2Q49Column), Me.dt760_034.Ac2Q49Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2MaggIres() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2MaggIresColumn), Me.dt760_034.Ac2MaggIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.Ac2MaggIresColumn), value, Me.dt760_034.Ac2MaggIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2MaggIres(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2MaggIresColumn), Me.dt760_034.Ac2MaggIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2AddIres() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2AddIresColumn), Me.dt760_034.Ac2AddIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.Ac2AddIresColumn), value, Me.dt760_034.Ac2AddIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2AddIres(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2AddIresColumn), Me.dt760_034.Ac2AddIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotAccII() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.TotAccIIColumn), Me.dt760_034.TotAccIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt760_034.TotAccIIColumn), value, Me.dt760_034.TotAccIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotAccII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.TotAccIIColumn), Me.dt760_034.TotAccIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Irpeg_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Irpeg_CompColumn), Me.dt760_034.Irpeg_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_034.Irpeg_CompColumn), value, Me.dt760_034.Irpeg_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Irpeg_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Irpeg_CompColumn), Me.dt760_034.Irpeg_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Irap_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Irap_CompColumn), Me.dt760_034.Irap_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_034.Irap_CompColumn), value, Me.dt760_034.Irap_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Irap_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Irap_CompColumn), Me.dt760_034.Irap_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property K_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.K_CompColumn), Me.dt760_034.K_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_034.K_CompColumn), value, Me.dt760_034.K_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property K_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.K_CompColumn), Me.dt760_034.K_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I1_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I1_CompColumn), Me.dt760_034.I1_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_034.I1_CompColumn), value, Me.dt760_034.I1_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I1_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I1_CompColumn), Me.dt760_034.I1_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I2_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I2_CompColumn), Me.dt760_034.I2_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_034.I2_CompColumn), value, Me.dt760_034.I2_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I2_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.I2_CompColumn), Me.dt760_034.I2_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property M_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.M_CompColumn), Me.dt760_034.M_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_034.M_CompColumn), value, Me.dt760_034.M_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property M_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.M_CompColumn), Me.dt760_034.M_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q2S_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q2S_CompColumn), Me.dt760_034.Q2S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_034.Q2S_CompColumn), value, Me.dt760_034.Q2S_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q2S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q2S_CompColumn), Me.dt760_034.Q2S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q3S_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q3S_CompColumn), Me.dt760_034.Q3S_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_034.Q3S_CompColumn), value, Me.dt760_034.Q3S_CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q3S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q3S_CompColumn), Me.dt760_034.Q3S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q3BS_Comp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_034.Q3BS_CompColumn), Me.dt760_034.Q3BS_CompColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_034.Q3BS_CompColumn), value, Me.dt760_034.Q3BS_CompColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
