Partial Public Class ds760_032
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_032Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property ImpostaRM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpostaRMColumn), Me.dt760_032.ImpostaRMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpostaRM_IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpostaRM_IAccColumn), Me.dt760_032.ImpostaRM_IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpostaRM_IAccColumn), value, Me.dt760_032.ImpostaRM_IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpostaRM_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpostaRM_IAccColumn), Me.dt760_032.ImpostaRM_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotXRata_Ires() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotXRata_IresColumn), Me.dt760_032.TotXRata_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TotXRata_IresColumn), value, Me.dt760_032.TotXRata_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotXRata_Ires(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotXRata_IresColumn), Me.dt760_032.TotXRata_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotXRata_Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotXRata_MaggColumn), Me.dt760_032.TotXRata_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TotXRata_MaggColumn), value, Me.dt760_032.TotXRata_MaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotXRata_Magg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotXRata_MaggColumn), Me.dt760_032.TotXRata_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotXRata_AddIRes() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotXRata_AddIResColumn), Me.dt760_032.TotXRata_AddIResColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TotXRata_AddIResColumn), value, Me.dt760_032.TotXRata_AddIResColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotXRata_AddIRes(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotXRata_AddIResColumn), Me.dt760_032.TotXRata_AddIResColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSos18_RT_3() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos18_RT_3Column), Me.dt760_032.ImpSos18_RT_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.ImpSos18_RT_3Column), value, Me.dt760_032.ImpSos18_RT_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSos18_RT_3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.ImpSos18_RT_3Column), Me.dt760_032.ImpSos18_RT_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotSal() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotSalColumn), Me.dt760_032.TotSalColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TotSalColumn), value, Me.dt760_032.TotSalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotSal(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotSalColumn), Me.dt760_032.TotSalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCreDimI() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotCreDimIColumn), Me.dt760_032.TotCreDimIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TotCreDimIColumn), value, Me.dt760_032.TotCreDimIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreDimI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotCreDimIColumn), Me.dt760_032.TotCreDimIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotVersI() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotVersIColumn), Me.dt760_032.TotVersIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TotVersIColumn), value, Me.dt760_032.TotVersIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotVersI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotVersIColumn), Me.dt760_032.TotVersIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2Irpeg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IrpegColumn), Me.dt760_032.Ac2IrpegColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Ac2IrpegColumn), value, Me.dt760_032.Ac2IrpegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2Irpeg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IrpegColumn), Me.dt760_032.Ac2IrpegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2Irap() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IrapColumn), Me.dt760_032.Ac2IrapColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Ac2IrapColumn), value, Me.dt760_032.Ac2IrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2Irap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2IrapColumn), Me.dt760_032.Ac2IrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2QuadroM() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2QuadroMColumn), Me.dt760_032.Ac2QuadroMColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Ac2QuadroMColumn), value, Me.dt760_032.Ac2QuadroMColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2QuadroM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2QuadroMColumn), Me.dt760_032.Ac2QuadroMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2Q49() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2Q49Column), Me.dt760_032.Ac2Q49Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Ac2Q49Column), value, Me.dt760_032.Ac2Q49Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2Q49(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2Q49Column), Me.dt760_032.Ac2Q49Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2MaggIres() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2MaggIresColumn), Me.dt760_032.Ac2MaggIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Ac2MaggIresColumn), value, Me.dt760_032.Ac2MaggIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2MaggIres(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2MaggIresColumn), Me.dt760_032.Ac2MaggIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac2AddIres() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2AddIresColumn), Me.dt760_032.Ac2AddIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.Ac2AddIresColumn), value, Me.dt760_032.Ac2AddIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2AddIres(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.Ac2AddIresColumn), Me.dt760_032.Ac2AddIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotAccII() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotAccIIColumn), Me.dt760_032.TotAccIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TotAccIIColumn), value, Me.dt760_032.TotAccIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotAccII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotAccIIColumn), Me.dt760_032.TotAccIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCreDimII() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotCreDimIIColumn), Me.dt760_032.TotCreDimIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TotCreDimIIColumn), value, Me.dt760_032.TotCreDimIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreDimII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotCreDimIIColumn), Me.dt760_032.TotCreDimIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotVersII() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotVersIIColumn), Me.dt760_032.TotVersIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TotVersIIColumn), value, Me.dt760_032.TotVersIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotVersII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotVersIIColumn), Me.dt760_032.TotVersIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotVersColumn), Me.dt760_032.TotVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_032.TotVersColumn), value, Me.dt760_032.TotVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_032.TotVersColumn), Me.dt760_032.TotVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
