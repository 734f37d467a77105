Option Explicit On
Option Strict On

Partial Public Class dsTraIMP_Anagrafica
	Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
	Partial Public Class _IMP_088Row
		Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
        Public Property C_OldQuaRU As String
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_OldQuaRUColumn), value, Me.dtIMP_088.C_OldQuaRUColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldQuaRUColumn), Me.dtIMP_088.C_OldQuaRUColumn.ColumnName)
            End Get
        End Property

        Public Property C_OldQuaCE As String
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_OldQuaCEColumn), value, Me.dtIMP_088.C_OldQuaCEColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldQuaCEColumn), Me.dtIMP_088.C_OldQuaCEColumn.ColumnName)
            End Get
        End Property

        Public Property C_OldQuaRH As String
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_OldQuaRHColumn), value, Me.dtIMP_088.C_OldQuaRHColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldQuaRHColumn), Me.dtIMP_088.C_OldQuaRHColumn.ColumnName)
            End Get
        End Property

        Public Property C_OldQuaRL As String
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_OldQuaRLColumn), value, Me.dtIMP_088.C_OldQuaRLColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldQuaRLColumn), Me.dtIMP_088.C_OldQuaRLColumn.ColumnName)
            End Get
        End Property

        Public Property C_OldQuaRT As String
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_OldQuaRTColumn), value, Me.dtIMP_088.C_OldQuaRTColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldQuaRTColumn), Me.dtIMP_088.C_OldQuaRTColumn.ColumnName)
            End Get
        End Property

        Public Property C_OldQuaRJ As String
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIMP_088.C_OldQuaRJColumn), value, Me.dtIMP_088.C_OldQuaRJColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldString(Me(Me.dtIMP_088.C_OldQuaRJColumn), Me.dtIMP_088.C_OldQuaRJColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiIMP As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiIMPColumn), value, Me.dtIMP_088.StatoMessaggiIMPColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiIMPColumn), Me.dtIMP_088.StatoMessaggiIMPColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiANA As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiANAColumn), value, Me.dtIMP_088.StatoMessaggiANAColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiANAColumn), Me.dtIMP_088.StatoMessaggiANAColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiTER As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiTERColumn), value, Me.dtIMP_088.StatoMessaggiTERColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiTERColumn), Me.dtIMP_088.StatoMessaggiTERColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiFAB As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiFABColumn), value, Me.dtIMP_088.StatoMessaggiFABColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiFABColumn), Me.dtIMP_088.StatoMessaggiFABColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiFG As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiFGColumn), value, Me.dtIMP_088.StatoMessaggiFGColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiFGColumn), Me.dtIMP_088.StatoMessaggiFGColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiPLU As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiPLUColumn), value, Me.dtIMP_088.StatoMessaggiPLUColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiPLUColumn), Me.dtIMP_088.StatoMessaggiPLUColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiSOP As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiSOPColumn), value, Me.dtIMP_088.StatoMessaggiSOPColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiSOPColumn), Me.dtIMP_088.StatoMessaggiSOPColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiSPE As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiSPEColumn), value, Me.dtIMP_088.StatoMessaggiSPEColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiSPEColumn), Me.dtIMP_088.StatoMessaggiSPEColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiSPP As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiSPPColumn), value, Me.dtIMP_088.StatoMessaggiSPPColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiSPPColumn), Me.dtIMP_088.StatoMessaggiSPPColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiSPS As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiSPSColumn), value, Me.dtIMP_088.StatoMessaggiSPSColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiSPSColumn), Me.dtIMP_088.StatoMessaggiSPSColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiMAN As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiMANColumn), value, Me.dtIMP_088.StatoMessaggiMANColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiMANColumn), Me.dtIMP_088.StatoMessaggiMANColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiCON As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiCONColumn), value, Me.dtIMP_088.StatoMessaggiCONColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiCONColumn), Me.dtIMP_088.StatoMessaggiCONColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiLEA As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiLEAColumn), value, Me.dtIMP_088.StatoMessaggiLEAColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiLEAColumn), Me.dtIMP_088.StatoMessaggiLEAColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiCA As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiCAColumn), value, Me.dtIMP_088.StatoMessaggiCAColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiCAColumn), Me.dtIMP_088.StatoMessaggiCAColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiCAC As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiCACColumn), value, Me.dtIMP_088.StatoMessaggiCACColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiCACColumn), Me.dtIMP_088.StatoMessaggiCACColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiINP As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiINPColumn), value, Me.dtIMP_088.StatoMessaggiINPColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiINPColumn), Me.dtIMP_088.StatoMessaggiINPColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiICF As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiICFColumn), value, Me.dtIMP_088.StatoMessaggiICFColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiICFColumn), Me.dtIMP_088.StatoMessaggiICFColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiQUI As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiQUIColumn), value, Me.dtIMP_088.StatoMessaggiQUIColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiQUIColumn), Me.dtIMP_088.StatoMessaggiQUIColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiCN As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiCNColumn), value, Me.dtIMP_088.StatoMessaggiCNColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiCNColumn), Me.dtIMP_088.StatoMessaggiCNColumn.ColumnName)
            End Get
        End Property

        Public Property StatoMessaggiGEN As Short
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dtIMP_088.StatoMessaggiGENColumn), value, Me.dtIMP_088.StatoMessaggiGENColumn.ColumnName)
            End Set
            Get
                Return Me.GetFieldShort(Me(Me.dtIMP_088.StatoMessaggiGENColumn), Me.dtIMP_088.StatoMessaggiGENColumn.ColumnName)
            End Get
        End Property
		
	End Class
	
End Class
