Partial Public Class ds760_168
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_168Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads ReadOnly Property EccCompF24_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.EccCompF24_PColumn), Me.dt760_168.EccCompF24_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccUtil_P As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.EccUtil_PColumn), Me.dt760_168.EccUtil_PColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.EccUtil_PColumn), value, Me.dt760_168.EccUtil_PColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccUtil_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.EccUtil_PColumn), Me.dt760_168.EccUtil_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccCons_P As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.EccCons_PColumn), Me.dt760_168.EccCons_PColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.EccCons_PColumn), value, Me.dt760_168.EccCons_PColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccCons_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.EccCons_PColumn), Me.dt760_168.EccCons_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property OnDetr_P As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.OnDetr_PColumn), Me.dt760_168.OnDetr_PColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.OnDetr_PColumn), value, Me.dt760_168.OnDetr_PColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property OnDetr_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.OnDetr_PColumn), Me.dt760_168.OnDetr_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CredImpNetto_P As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.CredImpNetto_PColumn), Me.dt760_168.CredImpNetto_PColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.CredImpNetto_PColumn), value, Me.dt760_168.CredImpNetto_PColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CredImpNetto_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.CredImpNetto_PColumn), Me.dt760_168.CredImpNetto_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Rit_P As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Rit_PColumn), Me.dt760_168.Rit_PColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Rit_PColumn), value, Me.dt760_168.Rit_PColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Rit_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Rit_PColumn), Me.dt760_168.Rit_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Acc_P As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Acc_PColumn), Me.dt760_168.Acc_PColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Acc_PColumn), value, Me.dt760_168.Acc_PColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Acc_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Acc_PColumn), Me.dt760_168.Acc_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreImpCons_P As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.CreImpCons_PColumn), Me.dt760_168.CreImpCons_PColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.CreImpCons_PColumn), value, Me.dt760_168.CreImpCons_PColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreImpCons_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.CreImpCons_PColumn), Me.dt760_168.CreImpCons_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEst_P As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.ReddEst_PColumn), Me.dt760_168.ReddEst_PColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.ReddEst_PColumn), value, Me.dt760_168.ReddEst_PColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEst_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.ReddEst_PColumn), Me.dt760_168.ReddEst_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccImp_P As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.EccImp_PColumn), Me.dt760_168.EccImp_PColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.EccImp_PColumn), value, Me.dt760_168.EccImp_PColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccImp_P(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.EccImp_PColumn), Me.dt760_168.EccImp_PColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod01 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod01Column), Me.dt760_168.Tot_S1_Cod01Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod01Column), value, Me.dt760_168.Tot_S1_Cod01Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod01(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod01Column), Me.dt760_168.Tot_S1_Cod01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod02 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod02Column), Me.dt760_168.Tot_S1_Cod02Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod02Column), value, Me.dt760_168.Tot_S1_Cod02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod02(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod02Column), Me.dt760_168.Tot_S1_Cod02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod03 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod03Column), Me.dt760_168.Tot_S1_Cod03Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod03Column), value, Me.dt760_168.Tot_S1_Cod03Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod03(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod03Column), Me.dt760_168.Tot_S1_Cod03Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod05 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod05Column), Me.dt760_168.Tot_S1_Cod05Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod05Column), value, Me.dt760_168.Tot_S1_Cod05Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod05(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod05Column), Me.dt760_168.Tot_S1_Cod05Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod06 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod06Column), Me.dt760_168.Tot_S1_Cod06Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod06Column), value, Me.dt760_168.Tot_S1_Cod06Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod06(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod06Column), Me.dt760_168.Tot_S1_Cod06Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod09 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod09Column), Me.dt760_168.Tot_S1_Cod09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod09Column), value, Me.dt760_168.Tot_S1_Cod09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod09(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod09Column), Me.dt760_168.Tot_S1_Cod09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodVS As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodVSColumn), Me.dt760_168.Tot_S1_CodVSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodVSColumn), value, Me.dt760_168.Tot_S1_CodVSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodVS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodVSColumn), Me.dt760_168.Tot_S1_CodVSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_CodTS As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodTSColumn), Me.dt760_168.Tot_S1_CodTSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodTSColumn), value, Me.dt760_168.Tot_S1_CodTSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_CodTS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodTSColumn), Me.dt760_168.Tot_S1_CodTSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Tot_S1_Cod17 As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod17Column), Me.dt760_168.Tot_S1_Cod17Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_168.Tot_S1_Cod17Column), value, Me.dt760_168.Tot_S1_Cod17Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_S1_Cod17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_Cod17Column), Me.dt760_168.Tot_S1_Cod17Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
