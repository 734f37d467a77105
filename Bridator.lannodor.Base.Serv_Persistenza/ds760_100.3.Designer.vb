Option Strict Off
Option Explicit On

Partial Public Class ds760_100
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property NumM_NX_SezVII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NX_SezVIIColumn), Me.dt760_100.NumM_NX_SezVIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_NX_SezVIIColumn), value, Me.dt760_100.NumM_NX_SezVIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NX_SezVIII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NX_SezVIIIColumn), Me.dt760_100.NumM_NX_SezVIIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_NX_SezVIIIColumn), value, Me.dt760_100.NumM_NX_SezVIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NX_SezIX() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NX_SezIXColumn), Me.dt760_100.NumM_NX_SezIXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_NX_SezIXColumn), value, Me.dt760_100.NumM_NX_SezIXColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NX_SezXA() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NX_SezXAColumn), Me.dt760_100.NumM_NX_SezXAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_NX_SezXAColumn), value, Me.dt760_100.NumM_NX_SezXAColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NX_SezXB() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NX_SezXBColumn), Me.dt760_100.NumM_NX_SezXBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_NX_SezXBColumn), value, Me.dt760_100.NumM_NX_SezXBColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NX_SezXI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NX_SezXIColumn), Me.dt760_100.NumM_NX_SezXIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_NX_SezXIColumn), value, Me.dt760_100.NumM_NX_SezXIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NX_SezXII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NX_SezXIIColumn), Me.dt760_100.NumM_NX_SezXIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_NX_SezXIIColumn), value, Me.dt760_100.NumM_NX_SezXIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NX_SezXIII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NX_SezXIIIColumn), Me.dt760_100.NumM_NX_SezXIIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_NX_SezXIIIColumn), value, Me.dt760_100.NumM_NX_SezXIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NX_SezXIV() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NX_SezXIVColumn), Me.dt760_100.NumM_NX_SezXIVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_NX_SezXIVColumn), value, Me.dt760_100.NumM_NX_SezXIVColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_ME_SezI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_ME_SezIColumn), Me.dt760_100.NumM_ME_SezIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_ME_SezIColumn), value, Me.dt760_100.NumM_ME_SezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_ME_SezIA() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_ME_SezIAColumn), Me.dt760_100.NumM_ME_SezIAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_ME_SezIAColumn), value, Me.dt760_100.NumM_ME_SezIAColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_ME_SezIB() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_ME_SezIBColumn), Me.dt760_100.NumM_ME_SezIBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_ME_SezIBColumn), value, Me.dt760_100.NumM_ME_SezIBColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_ME_SezIC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_ME_SezICColumn), Me.dt760_100.NumM_ME_SezICColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_ME_SezICColumn), value, Me.dt760_100.NumM_ME_SezICColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_ME_SezII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_ME_SezIIColumn), Me.dt760_100.NumM_ME_SezIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_ME_SezIIColumn), value, Me.dt760_100.NumM_ME_SezIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_MF_SezI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_MF_SezIColumn), Me.dt760_100.NumM_MF_SezIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_MF_SezIColumn), value, Me.dt760_100.NumM_MF_SezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_MR_SezI_A() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_MR_SezI_AColumn), Me.dt760_100.NumM_MR_SezI_AColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_MR_SezI_AColumn), value, Me.dt760_100.NumM_MR_SezI_AColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_MR_SezI_B() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_MR_SezI_BColumn), Me.dt760_100.NumM_MR_SezI_BColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_MR_SezI_BColumn), value, Me.dt760_100.NumM_MR_SezI_BColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_MR_SezII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_MR_SezIIColumn), Me.dt760_100.NumM_MR_SezIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_MR_SezIIColumn), value, Me.dt760_100.NumM_MR_SezIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_MX_SezII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_MX_SezIIColumn), Me.dt760_100.NumM_MX_SezIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_MX_SezIIColumn), value, Me.dt760_100.NumM_MX_SezIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_MX_SezIII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_MX_SezIIIColumn), Me.dt760_100.NumM_MX_SezIIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_MX_SezIIIColumn), value, Me.dt760_100.NumM_MX_SezIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_MX_SezIV() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_MX_SezIVColumn), Me.dt760_100.NumM_MX_SezIVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_MX_SezIVColumn), value, Me.dt760_100.NumM_MX_SezIVColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_CC_SezI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_CC_SezIColumn), Me.dt760_100.NumM_CC_SezIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_CC_SezIColumn), value, Me.dt760_100.NumM_CC_SezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_CC_SezII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_CC_SezIIColumn), Me.dt760_100.NumM_CC_SezIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_CC_SezIIColumn), value, Me.dt760_100.NumM_CC_SezIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_CK_SezI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_CK_SezIColumn), Me.dt760_100.NumM_CK_SezIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_CK_SezIColumn), value, Me.dt760_100.NumM_CK_SezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_CK_SezII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_CK_SezIIColumn), Me.dt760_100.NumM_CK_SezIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_CK_SezIIColumn), value, Me.dt760_100.NumM_CK_SezIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_CS65() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_CS65Column), Me.dt760_100.NumM_CS65Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumM_CS65Column), value, Me.dt760_100.NumM_CS65Column.ColumnName)
            End Set
        End Property
        
        Public Property NumE_Base() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_BaseColumn), Me.dt760_100.NumE_BaseColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_BaseColumn), value, Me.dt760_100.NumE_BaseColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE_Ter() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_TerColumn), Me.dt760_100.NumE_TerColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_TerColumn), value, Me.dt760_100.NumE_TerColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE_Fab() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_FabColumn), Me.dt760_100.NumE_FabColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumE_FabColumn), value, Me.dt760_100.NumE_FabColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
