Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica760
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property E_CompVO_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompVO_FColumn), Me.dt760_088.E_CompVO_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompVO_FColumn), value, Me.dt760_088.E_CompVO_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompTR_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompTR_FColumn), Me.dt760_088.E_CompTR_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompTR_FColumn), value, Me.dt760_088.E_CompTR_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompOP_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompOP_FColumn), Me.dt760_088.E_CompOP_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompOP_FColumn), value, Me.dt760_088.E_CompOP_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompCE_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompCE_FColumn), Me.dt760_088.E_CompCE_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompCE_FColumn), value, Me.dt760_088.E_CompCE_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompPN_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompPN_FColumn), Me.dt760_088.E_CompPN_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompPN_FColumn), value, Me.dt760_088.E_CompPN_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompIE_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompIE_FColumn), Me.dt760_088.E_CompIE_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompIE_FColumn), value, Me.dt760_088.E_CompIE_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompIK_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompIK_FColumn), Me.dt760_088.E_CompIK_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompIK_FColumn), value, Me.dt760_088.E_CompIK_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompIR_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompIR_FColumn), Me.dt760_088.E_CompIR_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompIR_FColumn), value, Me.dt760_088.E_CompIR_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompIS_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompIS_FColumn), Me.dt760_088.E_CompIS_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompIS_FColumn), value, Me.dt760_088.E_CompIS_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompIK_Funz_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompIK_Funz_FColumn), Me.dt760_088.E_CompIK_Funz_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompIK_Funz_FColumn), value, Me.dt760_088.E_CompIK_Funz_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompIR_Amm_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompIR_Amm_FColumn), Me.dt760_088.E_CompIR_Amm_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompIR_Amm_FColumn), value, Me.dt760_088.E_CompIR_Amm_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompIS_Amm_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompIS_Amm_FColumn), Me.dt760_088.E_CompIS_Amm_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompIS_Amm_FColumn), value, Me.dt760_088.E_CompIS_Amm_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_CompIR_Funz_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.E_CompIR_Funz_FColumn), Me.dt760_088.E_CompIR_Funz_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.E_CompIR_Funz_FColumn), value, Me.dt760_088.E_CompIR_Funz_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompNF_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompNF_FColumn), Me.dt760_088.M_CompNF_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompNF_FColumn), value, Me.dt760_088.M_CompNF_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompNR_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompNR_FColumn), Me.dt760_088.M_CompNR_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompNR_FColumn), value, Me.dt760_088.M_CompNR_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompNX_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompNX_FColumn), Me.dt760_088.M_CompNX_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompNX_FColumn), value, Me.dt760_088.M_CompNX_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompMF_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompMF_FColumn), Me.dt760_088.M_CompMF_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompMF_FColumn), value, Me.dt760_088.M_CompMF_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompMR_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompMR_FColumn), Me.dt760_088.M_CompMR_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompMR_FColumn), value, Me.dt760_088.M_CompMR_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompMX_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompMX_FColumn), Me.dt760_088.M_CompMX_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompMX_FColumn), value, Me.dt760_088.M_CompMX_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompCN_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompCN_FColumn), Me.dt760_088.M_CompCN_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompCN_FColumn), value, Me.dt760_088.M_CompCN_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompCS_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompCS_FColumn), Me.dt760_088.M_CompCS_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompCS_FColumn), value, Me.dt760_088.M_CompCS_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompNE_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompNE_FColumn), Me.dt760_088.M_CompNE_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompNE_FColumn), value, Me.dt760_088.M_CompNE_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompNC_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompNC_FColumn), Me.dt760_088.M_CompNC_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompNC_FColumn), value, Me.dt760_088.M_CompNC_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompCC_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompCC_FColumn), Me.dt760_088.M_CompCC_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompCC_FColumn), value, Me.dt760_088.M_CompCC_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompCK_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompCK_FColumn), Me.dt760_088.M_CompCK_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompCK_FColumn), value, Me.dt760_088.M_CompCK_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompME_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompME_FColumn), Me.dt760_088.M_CompME_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompME_FColumn), value, Me.dt760_088.M_CompME_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompMC_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompMC_FColumn), Me.dt760_088.M_CompMC_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompMC_FColumn), value, Me.dt760_088.M_CompMC_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property M_CompNI_F() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.M_CompNI_FColumn), Me.dt760_088.M_CompNI_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.M_CompNI_FColumn), value, Me.dt760_088.M_CompNI_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumIntSTS() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.NumIntSTSColumn), Me.dt760_088.NumIntSTSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.NumIntSTSColumn), value, Me.dt760_088.NumIntSTSColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
