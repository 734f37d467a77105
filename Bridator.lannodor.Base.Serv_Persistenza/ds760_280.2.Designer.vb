Option Strict Off
Option Explicit On

Partial Public Class ds760_280
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_280Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property Comp95c5Prof_Es(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Comp95c5Prof_EsColumn), Me.dt760_280.Comp95c5Prof_EsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Comp95c5NoSocCo_Es() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Comp95c5NoSocCo_EsColumn), Me.dt760_280.Comp95c5NoSocCo_EsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.Comp95c5NoSocCo_EsColumn), value, Me.dt760_280.Comp95c5NoSocCo_EsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Comp95c5NoSocCo_Es(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Comp95c5NoSocCo_EsColumn), Me.dt760_280.Comp95c5NoSocCo_EsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeTrasf() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.SpeTrasfColumn), Me.dt760_280.SpeTrasfColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.SpeTrasfColumn), value, Me.dt760_280.SpeTrasfColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeTrasf(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.SpeTrasfColumn), Me.dt760_280.SpeTrasfColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpIndirEsCorr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.ImpIndirEsCorrColumn), Me.dt760_280.ImpIndirEsCorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.ImpIndirEsCorrColumn), value, Me.dt760_280.ImpIndirEsCorrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpIndirEsCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.ImpIndirEsCorrColumn), Me.dt760_280.ImpIndirEsCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IMU_IRAP_Ded() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.IMU_IRAP_DedColumn), Me.dt760_280.IMU_IRAP_DedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.IMU_IRAP_DedColumn), value, Me.dt760_280.IMU_IRAP_DedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IMU_IRAP_Ded(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.IMU_IRAP_DedColumn), Me.dt760_280.IMU_IRAP_DedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedAuto() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.DedAutoColumn), Me.dt760_280.DedAutoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.DedAutoColumn), value, Me.dt760_280.DedAutoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedAuto(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.DedAutoColumn), Me.dt760_280.DedAutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CostiEsCorr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.CostiEsCorrColumn), Me.dt760_280.CostiEsCorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.CostiEsCorrColumn), value, Me.dt760_280.CostiEsCorrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CostiEsCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.CostiEsCorrColumn), Me.dt760_280.CostiEsCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DivInded() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.DivIndedColumn), Me.dt760_280.DivIndedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.DivIndedColumn), value, Me.dt760_280.DivIndedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DivInded(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.DivIndedColumn), Me.dt760_280.DivIndedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DivBlackList_Ind() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.DivBlackList_IndColumn), Me.dt760_280.DivBlackList_IndColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.DivBlackList_IndColumn), value, Me.dt760_280.DivBlackList_IndColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DivBlackList_Ind(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.DivBlackList_IndColumn), Me.dt760_280.DivBlackList_IndColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ind_RicAltro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Ind_RicAltroColumn), Me.dt760_280.Ind_RicAltroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.Ind_RicAltroColumn), value, Me.dt760_280.Ind_RicAltroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ind_RicAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Ind_RicAltroColumn), Me.dt760_280.Ind_RicAltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ind_RicRemTit() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Ind_RicRemTitColumn), Me.dt760_280.Ind_RicRemTitColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.Ind_RicRemTitColumn), value, Me.dt760_280.Ind_RicRemTitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ind_RicRemTit(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Ind_RicRemTitColumn), Me.dt760_280.Ind_RicRemTitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntPass_Ind() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.IntPass_IndColumn), Me.dt760_280.IntPass_IndColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.IntPass_IndColumn), value, Me.dt760_280.IntPass_IndColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntPass_Ind(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.IntPass_IndColumn), Me.dt760_280.IntPass_IndColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpRappr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.SpRapprColumn), Me.dt760_280.SpRapprColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.SpRapprColumn), value, Me.dt760_280.SpRapprColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpRappr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.SpRapprColumn), Me.dt760_280.SpRapprColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RicaviLettF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.RicaviLettFColumn), Me.dt760_280.RicaviLettFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.RicaviLettFColumn), value, Me.dt760_280.RicaviLettFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RicaviLettF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.RicaviLettFColumn), Me.dt760_280.RicaviLettFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriProvRic() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriProvRicColumn), Me.dt760_280.AltriProvRicColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.AltriProvRicColumn), value, Me.dt760_280.AltriProvRicColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriProvRic(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriProvRicColumn), Me.dt760_280.AltriProvRicColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IncrLavInt() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.IncrLavIntColumn), Me.dt760_280.IncrLavIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.IncrLavIntColumn), value, Me.dt760_280.IncrLavIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IncrLavInt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.IncrLavIntColumn), Me.dt760_280.IncrLavIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RicAggioFisso() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.RicAggioFissoColumn), Me.dt760_280.RicAggioFissoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.RicAggioFissoColumn), value, Me.dt760_280.RicAggioFissoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RicAggioFisso(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.RicAggioFissoColumn), Me.dt760_280.RicAggioFissoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EsIniAggFisso() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.EsIniAggFissoColumn), Me.dt760_280.EsIniAggFissoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.EsIniAggFissoColumn), value, Me.dt760_280.EsIniAggFissoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsIniAggFisso(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.EsIniAggFissoColumn), Me.dt760_280.EsIniAggFissoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EsIniAggFissoToT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.EsIniAggFissoToTColumn), Me.dt760_280.EsIniAggFissoToTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.EsIniAggFissoToTColumn), value, Me.dt760_280.EsIniAggFissoToTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsIniAggFissoToT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.EsIniAggFissoToTColumn), Me.dt760_280.EsIniAggFissoToTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
