Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property NumM_Base() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_BaseColumn), Me.dt760_100.NumM_BaseColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_BaseColumn), Value, Me.dt760_100.NumM_BaseColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NFColumn), Me.dt760_100.NumM_NFColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_NFColumn), Value, Me.dt760_100.NumM_NFColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NRColumn), Me.dt760_100.NumM_NRColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_NRColumn), Value, Me.dt760_100.NumM_NRColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_MF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_MFColumn), Me.dt760_100.NumM_MFColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_MFColumn), Value, Me.dt760_100.NumM_MFColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_MR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_MRColumn), Me.dt760_100.NumM_MRColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_MRColumn), Value, Me.dt760_100.NumM_MRColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_MX() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_MXColumn), Me.dt760_100.NumM_MXColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_MXColumn), Value, Me.dt760_100.NumM_MXColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_MX_SezI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_MX_SezIColumn), Me.dt760_100.NumM_MX_SezIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_MX_SezIColumn), Value, Me.dt760_100.NumM_MX_SezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_CN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_CNColumn), Me.dt760_100.NumM_CNColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_CNColumn), Value, Me.dt760_100.NumM_CNColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_CS() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_CSColumn), Me.dt760_100.NumM_CSColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_CSColumn), Value, Me.dt760_100.NumM_CSColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_CS_SezIII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_CS_SezIIIColumn), Me.dt760_100.NumM_CS_SezIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_CS_SezIIIColumn), Value, Me.dt760_100.NumM_CS_SezIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_CS_SezIV() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_CS_SezIVColumn), Me.dt760_100.NumM_CS_SezIVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_CS_SezIVColumn), Value, Me.dt760_100.NumM_CS_SezIVColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_CS19() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_CS19Column), Me.dt760_100.NumM_CS19Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_CS19Column), Value, Me.dt760_100.NumM_CS19Column.ColumnName)
            End Set
        End Property
        
        Public Property NumM_CS23() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_CS23Column), Me.dt760_100.NumM_CS23Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_CS23Column), Value, Me.dt760_100.NumM_CS23Column.ColumnName)
            End Set
        End Property
        
        Public Property NumM_CS25() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_CS25Column), Me.dt760_100.NumM_CS25Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_CS25Column), Value, Me.dt760_100.NumM_CS25Column.ColumnName)
            End Set
        End Property
        
        Public Property NumM_CSNumDichInt() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_CSNumDichIntColumn), Me.dt760_100.NumM_CSNumDichIntColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_CSNumDichIntColumn), Value, Me.dt760_100.NumM_CSNumDichIntColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NE() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NEColumn), Me.dt760_100.NumM_NEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_NEColumn), Value, Me.dt760_100.NumM_NEColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_ME() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_MEColumn), Me.dt760_100.NumM_MEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_MEColumn), Value, Me.dt760_100.NumM_MEColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_CC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_CCColumn), Me.dt760_100.NumM_CCColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_CCColumn), Value, Me.dt760_100.NumM_CCColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_CK() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_CKColumn), Me.dt760_100.NumM_CKColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_CKColumn), Value, Me.dt760_100.NumM_CKColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NCColumn), Me.dt760_100.NumM_NCColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_NCColumn), Value, Me.dt760_100.NumM_NCColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_MC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_MCColumn), Me.dt760_100.NumM_MCColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_MCColumn), Value, Me.dt760_100.NumM_MCColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NE_SezIA() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NE_SezIAColumn), Me.dt760_100.NumM_NE_SezIAColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_NE_SezIAColumn), Value, Me.dt760_100.NumM_NE_SezIAColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NE_SezIB() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NE_SezIBColumn), Me.dt760_100.NumM_NE_SezIBColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_NE_SezIBColumn), Value, Me.dt760_100.NumM_NE_SezIBColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NE_SezIC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NE_SezICColumn), Me.dt760_100.NumM_NE_SezICColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_NE_SezICColumn), Value, Me.dt760_100.NumM_NE_SezICColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NF_SezI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NF_SezIColumn), Me.dt760_100.NumM_NF_SezIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_NF_SezIColumn), Value, Me.dt760_100.NumM_NF_SezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NF_SezIII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NF_SezIIIColumn), Me.dt760_100.NumM_NF_SezIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_NF_SezIIIColumn), Value, Me.dt760_100.NumM_NF_SezIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NF_SezIV() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NF_SezIVColumn), Me.dt760_100.NumM_NF_SezIVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_NF_SezIVColumn), Value, Me.dt760_100.NumM_NF_SezIVColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NF_SezV_Naz() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NF_SezV_NazColumn), Me.dt760_100.NumM_NF_SezV_NazColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_NF_SezV_NazColumn), Value, Me.dt760_100.NumM_NF_SezV_NazColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumM_NR_SezI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumM_NR_SezIColumn), Me.dt760_100.NumM_NR_SezIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Of Short)(Me(Me.dt760_100.NumM_NR_SezIColumn), Value, Me.dt760_100.NumM_NR_SezIColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
