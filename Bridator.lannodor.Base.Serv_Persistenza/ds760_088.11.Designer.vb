Partial Public Class ds760_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ChkLst_LettYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_LettYesColumn), Me.dt760_088.ChkLst_LettYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_LettYesColumn), value, Me.dt760_088.ChkLst_LettYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_LettNoColumn), Me.dt760_088.ChkLst_LettNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_LettNoColumn), value, Me.dt760_088.ChkLst_LettNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_LettUnNecColumn), Me.dt760_088.ChkLst_LettUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_LettUnNecColumn), value, Me.dt760_088.ChkLst_LettUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettSalYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_LettSalYesColumn), Me.dt760_088.ChkLst_LettSalYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_LettSalYesColumn), value, Me.dt760_088.ChkLst_LettSalYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettSalNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_LettSalNoColumn), Me.dt760_088.ChkLst_LettSalNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_LettSalNoColumn), value, Me.dt760_088.ChkLst_LettSalNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettSalUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_LettSalUnNecColumn), Me.dt760_088.ChkLst_LettSalUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_LettSalUnNecColumn), value, Me.dt760_088.ChkLst_LettSalUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettAccYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_LettAccYesColumn), Me.dt760_088.ChkLst_LettAccYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_LettAccYesColumn), value, Me.dt760_088.ChkLst_LettAccYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettAccNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_LettAccNoColumn), Me.dt760_088.ChkLst_LettAccNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_LettAccNoColumn), value, Me.dt760_088.ChkLst_LettAccNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_LettAccUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_LettAccUnNecColumn), Me.dt760_088.ChkLst_LettAccUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_LettAccUnNecColumn), value, Me.dt760_088.ChkLst_LettAccUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CompYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_CompYesColumn), Me.dt760_088.ChkLst_CompYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_CompYesColumn), value, Me.dt760_088.ChkLst_CompYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CompNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_CompNoColumn), Me.dt760_088.ChkLst_CompNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_CompNoColumn), value, Me.dt760_088.ChkLst_CompNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_CompUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_CompUnNecColumn), Me.dt760_088.ChkLst_CompUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_CompUnNecColumn), value, Me.dt760_088.ChkLst_CompUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AnomYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_AnomYesColumn), Me.dt760_088.ChkLst_AnomYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_AnomYesColumn), value, Me.dt760_088.ChkLst_AnomYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AnomNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_AnomNoColumn), Me.dt760_088.ChkLst_AnomNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_AnomNoColumn), value, Me.dt760_088.ChkLst_AnomNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_AnomUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_AnomUnNecColumn), Me.dt760_088.ChkLst_AnomUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_AnomUnNecColumn), value, Me.dt760_088.ChkLst_AnomUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_DocYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_DocYesColumn), Me.dt760_088.ChkLst_DocYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_DocYesColumn), value, Me.dt760_088.ChkLst_DocYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_DocNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_DocNoColumn), Me.dt760_088.ChkLst_DocNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_DocNoColumn), value, Me.dt760_088.ChkLst_DocNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_DocUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_DocUnNecColumn), Me.dt760_088.ChkLst_DocUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_DocUnNecColumn), value, Me.dt760_088.ChkLst_DocUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_RFYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_RFYesColumn), Me.dt760_088.ChkLst_RFYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_RFYesColumn), value, Me.dt760_088.ChkLst_RFYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_RFNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_RFNoColumn), Me.dt760_088.ChkLst_RFNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_RFNoColumn), value, Me.dt760_088.ChkLst_RFNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_RFUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_RFUnNecColumn), Me.dt760_088.ChkLst_RFUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_RFUnNecColumn), value, Me.dt760_088.ChkLst_RFUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ISAYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ISAYesColumn), Me.dt760_088.ChkLst_ISAYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_ISAYesColumn), value, Me.dt760_088.ChkLst_ISAYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ISANo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ISANoColumn), Me.dt760_088.ChkLst_ISANoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_ISANoColumn), value, Me.dt760_088.ChkLst_ISANoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ISAUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ISAUnNecColumn), Me.dt760_088.ChkLst_ISAUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_ISAUnNecColumn), value, Me.dt760_088.ChkLst_ISAUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_FornTempYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_FornTempYesColumn), Me.dt760_088.ChkLst_FornTempYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_FornTempYesColumn), value, Me.dt760_088.ChkLst_FornTempYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_FornTempNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_FornTempNoColumn), Me.dt760_088.ChkLst_FornTempNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_FornTempNoColumn), value, Me.dt760_088.ChkLst_FornTempNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_FornTempUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_FornTempUnNecColumn), Me.dt760_088.ChkLst_FornTempUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_FornTempUnNecColumn), value, Me.dt760_088.ChkLst_FornTempUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_FTmp_IRPYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_FTmp_IRPYesColumn), Me.dt760_088.ChkLst_FTmp_IRPYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_FTmp_IRPYesColumn), value, Me.dt760_088.ChkLst_FTmp_IRPYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_FTmp_IRPNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_FTmp_IRPNoColumn), Me.dt760_088.ChkLst_FTmp_IRPNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.ChkLst_FTmp_IRPNoColumn), value, Me.dt760_088.ChkLst_FTmp_IRPNoColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
