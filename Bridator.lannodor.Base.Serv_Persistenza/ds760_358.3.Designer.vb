Partial Public Class ds760_358
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_358Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property G28_ReddLordo_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G28_ReddLordo_c2Column), Me.dt760_358.G28_ReddLordo_c2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G28_ReddLordo_c2Column), value, Me.dt760_358.G28_ReddLordo_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G28_ReddLordo_c2([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G28_ReddLordo_c2Column), Me.dt760_358.G28_ReddLordo_c2Column.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property G29_ErogLib_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G29_ErogLib_c2Column), Me.dt760_358.G29_ErogLib_c2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G29_ErogLib_c2Column), value, Me.dt760_358.G29_ErogLib_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G29_ErogLib_c2([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G29_ErogLib_c2Column), Me.dt760_358.G29_ErogLib_c2Column.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property G30_ProvEse_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G30_ProvEse_c2Column), Me.dt760_358.G30_ProvEse_c2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G30_ProvEse_c2Column), value, Me.dt760_358.G30_ProvEse_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G30_ProvEse_c2([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G30_ProvEse_c2Column), Me.dt760_358.G30_ProvEse_c2Column.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property G31_ReddPerd_EncSpPf() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G31_ReddPerd_EncSpPfColumn), Me.dt760_358.G31_ReddPerd_EncSpPfColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G31_ReddPerd_EncSpPfColumn), value, Me.dt760_358.G31_ReddPerd_EncSpPfColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G31_ReddPerd_EncSpPf([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G31_ReddPerd_EncSpPfColumn), Me.dt760_358.G31_ReddPerd_EncSpPfColumn.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property G32_PerditeComp_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G32_PerditeComp_c1Column), Me.dt760_358.G32_PerditeComp_c1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G32_PerditeComp_c1Column), value, Me.dt760_358.G32_PerditeComp_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G32_PerditeComp_c1([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G32_PerditeComp_c1Column), Me.dt760_358.G32_PerditeComp_c1Column.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property G32_PerditeComp_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G32_PerditeComp_c2Column), Me.dt760_358.G32_PerditeComp_c2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G32_PerditeComp_c2Column), value, Me.dt760_358.G32_PerditeComp_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G32_PerditeComp_c2([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G32_PerditeComp_c2Column), Me.dt760_358.G32_PerditeComp_c2Column.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property G32_PerditeComp_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G32_PerditeComp_c3Column), Me.dt760_358.G32_PerditeComp_c3Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G32_PerditeComp_c3Column), value, Me.dt760_358.G32_PerditeComp_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G32_PerditeComp_c3([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G32_PerditeComp_c3Column), Me.dt760_358.G32_PerditeComp_c3Column.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property G33_Reddito_ENC_PF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G33_Reddito_ENC_PFColumn), Me.dt760_358.G33_Reddito_ENC_PFColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G33_Reddito_ENC_PFColumn), value, Me.dt760_358.G33_Reddito_ENC_PFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G33_Reddito_ENC_PF([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G33_Reddito_ENC_PFColumn), Me.dt760_358.G33_Reddito_ENC_PFColumn.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property G34_AV_CreFondC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G34_AV_CreFondC1Column), Me.dt760_358.G34_AV_CreFondC1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G34_AV_CreFondC1Column), value, Me.dt760_358.G34_AV_CreFondC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G34_AV_CreFondC1([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G34_AV_CreFondC1Column), Me.dt760_358.G34_AV_CreFondC1Column.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property G34_AV_CreEsteroC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G34_AV_CreEsteroC1Column), Me.dt760_358.G34_AV_CreEsteroC1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G34_AV_CreEsteroC1Column), value, Me.dt760_358.G34_AV_CreEsteroC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G34_AV_CreEsteroC1([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G34_AV_CreEsteroC1Column), Me.dt760_358.G34_AV_CreEsteroC1Column.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property G34_AV_RitC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G34_AV_RitC1Column), Me.dt760_358.G34_AV_RitC1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G34_AV_RitC1Column), value, Me.dt760_358.G34_AV_RitC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G34_AV_RitC1([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G34_AV_RitC1Column), Me.dt760_358.G34_AV_RitC1Column.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property G34_AV_EccTrasC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G34_AV_EccTrasC1Column), Me.dt760_358.G34_AV_EccTrasC1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G34_AV_EccTrasC1Column), value, Me.dt760_358.G34_AV_EccTrasC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G34_AV_EccTrasC1([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G34_AV_EccTrasC1Column), Me.dt760_358.G34_AV_EccTrasC1Column.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property G34_AV_CreAltriC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G34_AV_CreAltriC1Column), Me.dt760_358.G34_AV_CreAltriC1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G34_AV_CreAltriC1Column), value, Me.dt760_358.G34_AV_CreAltriC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G34_AV_CreAltriC1([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G34_AV_CreAltriC1Column), Me.dt760_358.G34_AV_CreAltriC1Column.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property G34_AV_AccTrasC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G34_AV_AccTrasC1Column), Me.dt760_358.G34_AV_AccTrasC1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G34_AV_AccTrasC1Column), value, Me.dt760_358.G34_AV_AccTrasC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G34_AV_AccTrasC1([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G34_AV_AccTrasC1Column), Me.dt760_358.G34_AV_AccTrasC1Column.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property G34_AV_ImpEstereC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G34_AV_ImpEstereC1Column), Me.dt760_358.G34_AV_ImpEstereC1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G34_AV_ImpEstereC1Column), value, Me.dt760_358.G34_AV_ImpEstereC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G34_AV_ImpEstereC1([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G34_AV_ImpEstereC1Column), Me.dt760_358.G34_AV_ImpEstereC1Column.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property G34_AV_ImpSostC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G34_AV_ImpSostC1Column), Me.dt760_358.G34_AV_ImpSostC1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G34_AV_ImpSostC1Column), value, Me.dt760_358.G34_AV_ImpSostC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G34_AV_ImpSostC1([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G34_AV_ImpSostC1Column), Me.dt760_358.G34_AV_ImpSostC1Column.ColumnName, [bolNegative])
            End Get
        End Property
        
        Public Property G38_InsusRimanenze() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G38_InsusRimanenzeColumn), Me.dt760_358.G38_InsusRimanenzeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G38_InsusRimanenzeColumn), value, Me.dt760_358.G38_InsusRimanenzeColumn.ColumnName)
            End Set
        End Property
        
        Public Property G38_RimFinaliArt92() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G38_RimFinaliArt92Column), Me.dt760_358.G38_RimFinaliArt92Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_358.G38_RimFinaliArt92Column), value, Me.dt760_358.G38_RimFinaliArt92Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G38_RimFinaliArt92([bolNegative] As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G38_RimFinaliArt92Column), Me.dt760_358.G38_RimFinaliArt92Column.ColumnName, [bolNegative])
            End Get
        End Property
        
    End Class
    
End Class
