Partial Public Class ds760_100
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Var_Ora() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Var_OraColumn), Me.dt760_100.Var_OraColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Var_OraColumn), value, Me.dt760_100.Var_OraColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_SiglaOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Var_SiglaOpColumn), Me.dt760_100.Var_SiglaOpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Var_SiglaOpColumn), value, Me.dt760_100.Var_SiglaOpColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_Data_Studi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Var_Data_StudiColumn), Me.dt760_100.Var_Data_StudiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Var_Data_StudiColumn), value, Me.dt760_100.Var_Data_StudiColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_Ora_Studi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Var_Ora_StudiColumn), Me.dt760_100.Var_Ora_StudiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Var_Ora_StudiColumn), value, Me.dt760_100.Var_Ora_StudiColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_SiglaOp_Studi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Var_SiglaOp_StudiColumn), Me.dt760_100.Var_SiglaOp_StudiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Var_SiglaOp_StudiColumn), value, Me.dt760_100.Var_SiglaOp_StudiColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_Data_Red() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Var_Data_RedColumn), Me.dt760_100.Var_Data_RedColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Var_Data_RedColumn), value, Me.dt760_100.Var_Data_RedColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_Ora_Red() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Var_Ora_RedColumn), Me.dt760_100.Var_Ora_RedColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Var_Ora_RedColumn), value, Me.dt760_100.Var_Ora_RedColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_SiglaOp_Red() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Var_SiglaOp_RedColumn), Me.dt760_100.Var_SiglaOp_RedColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Var_SiglaOp_RedColumn), value, Me.dt760_100.Var_SiglaOp_RedColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatCtrl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.DatCtrlColumn), Me.dt760_100.DatCtrlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.DatCtrlColumn), value, Me.dt760_100.DatCtrlColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraCtrl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.OraCtrlColumn), Me.dt760_100.OraCtrlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.OraCtrlColumn), value, Me.dt760_100.OraCtrlColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOpCtrl() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.SiglaOpCtrlColumn), Me.dt760_100.SiglaOpCtrlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.SiglaOpCtrlColumn), value, Me.dt760_100.SiglaOpCtrlColumn.ColumnName)
            End Set
        End Property
        
        Public Property Data_Sta() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Data_StaColumn), Me.dt760_100.Data_StaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Data_StaColumn), value, Me.dt760_100.Data_StaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Ora_Sta() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Ora_StaColumn), Me.dt760_100.Ora_StaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Ora_StaColumn), value, Me.dt760_100.Ora_StaColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOp_Sta() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.SiglaOp_StaColumn), Me.dt760_100.SiglaOp_StaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.SiglaOp_StaColumn), value, Me.dt760_100.SiglaOp_StaColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarForn() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.DatVarFornColumn), Me.dt760_100.DatVarFornColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.DatVarFornColumn), value, Me.dt760_100.DatVarFornColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarForn() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.OraVarFornColumn), Me.dt760_100.OraVarFornColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.OraVarFornColumn), value, Me.dt760_100.OraVarFornColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOp_Sca() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.SiglaOp_ScaColumn), Me.dt760_100.SiglaOp_ScaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.SiglaOp_ScaColumn), value, Me.dt760_100.SiglaOp_ScaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_Data_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Var_Data_IrapColumn), Me.dt760_100.Var_Data_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Var_Data_IrapColumn), value, Me.dt760_100.Var_Data_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_Ora_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Var_Ora_IrapColumn), Me.dt760_100.Var_Ora_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Var_Ora_IrapColumn), value, Me.dt760_100.Var_Ora_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property Var_SiglaOp_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Var_SiglaOp_IrapColumn), Me.dt760_100.Var_SiglaOp_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Var_SiglaOp_IrapColumn), value, Me.dt760_100.Var_SiglaOp_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatCtrl_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.DatCtrl_IrapColumn), Me.dt760_100.DatCtrl_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.DatCtrl_IrapColumn), value, Me.dt760_100.DatCtrl_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraCtrl_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.OraCtrl_IrapColumn), Me.dt760_100.OraCtrl_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.OraCtrl_IrapColumn), value, Me.dt760_100.OraCtrl_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOpCtrl_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.SiglaOpCtrl_IrapColumn), Me.dt760_100.SiglaOpCtrl_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.SiglaOpCtrl_IrapColumn), value, Me.dt760_100.SiglaOpCtrl_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property Data_Sta_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Data_Sta_IrapColumn), Me.dt760_100.Data_Sta_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Data_Sta_IrapColumn), value, Me.dt760_100.Data_Sta_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property Ora_Sta_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.Ora_Sta_IrapColumn), Me.dt760_100.Ora_Sta_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.Ora_Sta_IrapColumn), value, Me.dt760_100.Ora_Sta_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOp_Sta_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.SiglaOp_Sta_IrapColumn), Me.dt760_100.SiglaOp_Sta_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.SiglaOp_Sta_IrapColumn), value, Me.dt760_100.SiglaOp_Sta_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarForn_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.DatVarForn_IrapColumn), Me.dt760_100.DatVarForn_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.DatVarForn_IrapColumn), value, Me.dt760_100.DatVarForn_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarForn_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.OraVarForn_IrapColumn), Me.dt760_100.OraVarForn_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.OraVarForn_IrapColumn), value, Me.dt760_100.OraVarForn_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOp_Sca_Irap() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_100.SiglaOp_Sca_IrapColumn), Me.dt760_100.SiglaOp_Sca_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.SiglaOp_Sca_IrapColumn), value, Me.dt760_100.SiglaOp_Sca_IrapColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
