Partial Public Class ds760_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property SitPart() As Short
            Get
                Return CType(Me(Me.dt760_088.SitPartColumn),Short)
            End Get
            Set
                Me(Me.dt760_088.SitPartColumn) = value
            End Set
        End Property
        
        Public Property SitPart_Irap() As Short
            Get
                Return CType(Me(Me.dt760_088.SitPart_IrapColumn),Short)
            End Get
            Set
                Me(Me.dt760_088.SitPart_IrapColumn) = value
            End Set
        End Property
        
        Public Property SitPart_CNM() As Short
            Get
                Return CType(Me(Me.dt760_088.SitPart_CNMColumn),Short)
            End Get
            Set
                Me(Me.dt760_088.SitPart_CNMColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_ConvYes() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_ConvYesColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_ConvYesColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_ConvNo() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_ConvNoColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_ConvNoColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_ConvUnNec() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_ConvUnNecColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_ConvUnNecColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_AnagYes() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_AnagYesColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_AnagYesColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_AnagNo() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_AnagNoColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_AnagNoColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_AnagUnNec() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_AnagUnNecColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_AnagUnNecColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_RappYes() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_RappYesColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_RappYesColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_RappNo() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_RappNoColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_RappNoColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_RappUnNec() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_RappUnNecColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_RappUnNecColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_IncYes() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_IncYesColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_IncYesColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_IncNo() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_IncNoColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_IncNoColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_IncUnNec() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_IncUnNecColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_IncUnNecColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_AmmYes() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_AmmYesColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_AmmYesColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_AmmNo() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_AmmNoColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_AmmNoColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_AmmUnNec() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_AmmUnNecColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_AmmUnNecColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_PartYes() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_PartYesColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_PartYesColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_PartNo() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_PartNoColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_PartNoColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_PartUnNec() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_PartUnNecColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_PartUnNecColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_TraDaF24Yes() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_TraDaF24YesColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_TraDaF24YesColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_TraDaF24No() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_TraDaF24NoColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_TraDaF24NoColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_TraDaF24UnNec() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_TraDaF24UnNecColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_TraDaF24UnNecColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_QuaVarYes() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_QuaVarYesColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_QuaVarYesColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_QuaVarNo() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_QuaVarNoColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_QuaVarNoColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_QuaVarUnNec() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_QuaVarUnNecColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_QuaVarUnNecColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_GetImmoYes() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_GetImmoYesColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_GetImmoYesColumn) = value
            End Set
        End Property
        
        Public Property ChkLst_GetImmoNo() As String
            Get
                Return CType(Me(Me.dt760_088.ChkLst_GetImmoNoColumn),String)
            End Get
            Set
                Me(Me.dt760_088.ChkLst_GetImmoNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
