Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property E_CompE_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompE_FColumn), dt760_088.E_CompE_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompE_FColumn), value, dt760_088.E_CompE_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompF_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompF_FColumn), dt760_088.E_CompF_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompF_FColumn), value, dt760_088.E_CompF_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompG_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompG_FColumn), dt760_088.E_CompG_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompG_FColumn), value, dt760_088.E_CompG_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompH_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompH_FColumn), dt760_088.E_CompH_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompH_FColumn), value, dt760_088.E_CompH_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompI_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompI_FColumn), dt760_088.E_CompI_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompI_FColumn), value, dt760_088.E_CompI_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompK_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompK_FColumn), dt760_088.E_CompK_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompK_FColumn), value, dt760_088.E_CompK_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompL_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompL_FColumn), dt760_088.E_CompL_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompL_FColumn), value, dt760_088.E_CompL_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompM_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompM_FColumn), dt760_088.E_CompM_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompM_FColumn), value, dt760_088.E_CompM_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompN_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompN_FColumn), dt760_088.E_CompN_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompN_FColumn), value, dt760_088.E_CompN_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompO_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompO_FColumn), dt760_088.E_CompO_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompO_FColumn), value, dt760_088.E_CompO_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompQ_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompQ_FColumn), dt760_088.E_CompQ_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompQ_FColumn), value, dt760_088.E_CompQ_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompS_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompS_FColumn), dt760_088.E_CompS_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompS_FColumn), value, dt760_088.E_CompS_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompT_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompT_FColumn), dt760_088.E_CompT_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompT_FColumn), value, dt760_088.E_CompT_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompU_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompU_FColumn), dt760_088.E_CompU_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompU_FColumn), value, dt760_088.E_CompU_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompX_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompX_FColumn), dt760_088.E_CompX_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompX_FColumn), value, dt760_088.E_CompX_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompZ_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompZ_FColumn), dt760_088.E_CompZ_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompZ_FColumn), value, dt760_088.E_CompZ_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompFC_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompFC_FColumn), dt760_088.E_CompFC_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompFC_FColumn), value, dt760_088.E_CompFC_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompDI_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompDI_FColumn), dt760_088.E_CompDI_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompDI_FColumn), value, dt760_088.E_CompDI_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompVO_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompVO_FColumn), dt760_088.E_CompVO_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompVO_FColumn), value, dt760_088.E_CompVO_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompTR_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompTR_FColumn), dt760_088.E_CompTR_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompTR_FColumn), value, dt760_088.E_CompTR_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompOP_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompOP_FColumn), dt760_088.E_CompOP_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompOP_FColumn), value, dt760_088.E_CompOP_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompCE_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompCE_FColumn), dt760_088.E_CompCE_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompCE_FColumn), value, dt760_088.E_CompCE_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompPN_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompPN_FColumn), dt760_088.E_CompPN_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompPN_FColumn), value, dt760_088.E_CompPN_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompIE_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompIE_FColumn), dt760_088.E_CompIE_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompIE_FColumn), value, dt760_088.E_CompIE_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompIK_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompIK_FColumn), dt760_088.E_CompIK_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompIK_FColumn), value, dt760_088.E_CompIK_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompIR_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompIR_FColumn), dt760_088.E_CompIR_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompIR_FColumn), value, dt760_088.E_CompIR_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompIS_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompIS_FColumn), dt760_088.E_CompIS_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompIS_FColumn), value, dt760_088.E_CompIS_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompIK_Funz_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompIK_Funz_FColumn), dt760_088.E_CompIK_Funz_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompIK_Funz_FColumn), value, dt760_088.E_CompIK_Funz_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompIR_Amm_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompIR_Amm_FColumn), dt760_088.E_CompIR_Amm_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompIR_Amm_FColumn), value, dt760_088.E_CompIR_Amm_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompIS_Amm_F() As String
            Get
                Return GetFieldString(Me(dt760_088.E_CompIS_Amm_FColumn), dt760_088.E_CompIS_Amm_FColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_088.E_CompIS_Amm_FColumn), value, dt760_088.E_CompIS_Amm_FColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
