Partial Public Class ds760_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property ChkLst_GetImmoUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_GetImmoUnNecColumn), Me.dt760_088.ChkLst_GetImmoUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_GetImmoUnNecColumn), value, Me.dt760_088.ChkLst_GetImmoUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraIvaYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraIvaYesColumn), Me.dt760_088.ChkLst_TraIvaYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraIvaYesColumn), value, Me.dt760_088.ChkLst_TraIvaYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraIvaNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraIvaNoColumn), Me.dt760_088.ChkLst_TraIvaNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraIvaNoColumn), value, Me.dt760_088.ChkLst_TraIvaNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraIvaUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraIvaUnNecColumn), Me.dt760_088.ChkLst_TraIvaUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraIvaUnNecColumn), value, Me.dt760_088.ChkLst_TraIvaUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraImpYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraImpYesColumn), Me.dt760_088.ChkLst_TraImpYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraImpYesColumn), value, Me.dt760_088.ChkLst_TraImpYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraImpNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraImpNoColumn), Me.dt760_088.ChkLst_TraImpNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraImpNoColumn), value, Me.dt760_088.ChkLst_TraImpNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraImpUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraImpUnNecColumn), Me.dt760_088.ChkLst_TraImpUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraImpUnNecColumn), value, Me.dt760_088.ChkLst_TraImpUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraBilYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraBilYesColumn), Me.dt760_088.ChkLst_TraBilYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraBilYesColumn), value, Me.dt760_088.ChkLst_TraBilYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraBilNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraBilNoColumn), Me.dt760_088.ChkLst_TraBilNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraBilNoColumn), value, Me.dt760_088.ChkLst_TraBilNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraBilUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraBilUnNecColumn), Me.dt760_088.ChkLst_TraBilUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraBilUnNecColumn), value, Me.dt760_088.ChkLst_TraBilUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraContYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraContYesColumn), Me.dt760_088.ChkLst_TraContYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraContYesColumn), value, Me.dt760_088.ChkLst_TraContYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraContNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraContNoColumn), Me.dt760_088.ChkLst_TraContNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraContNoColumn), value, Me.dt760_088.ChkLst_TraContNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraContUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraContUnNecColumn), Me.dt760_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraContUnNecColumn), value, Me.dt760_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_PagheYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_PagheYesColumn), Me.dt760_088.ChkLst_PagheYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_PagheYesColumn), value, Me.dt760_088.ChkLst_PagheYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_PagheNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_PagheNoColumn), Me.dt760_088.ChkLst_PagheNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_PagheNoColumn), value, Me.dt760_088.ChkLst_PagheNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_PagheUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_PagheUnNecColumn), Me.dt760_088.ChkLst_PagheUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_PagheUnNecColumn), value, Me.dt760_088.ChkLst_PagheUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraInF24Yes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraInF24YesColumn), Me.dt760_088.ChkLst_TraInF24YesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraInF24YesColumn), value, Me.dt760_088.ChkLst_TraInF24YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraInF24No() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraInF24NoColumn), Me.dt760_088.ChkLst_TraInF24NoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraInF24NoColumn), value, Me.dt760_088.ChkLst_TraInF24NoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraInF24UnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_TraInF24UnNecColumn), Me.dt760_088.ChkLst_TraInF24UnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_TraInF24UnNecColumn), value, Me.dt760_088.ChkLst_TraInF24UnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ImpTelYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ImpTelYesColumn), Me.dt760_088.ChkLst_ImpTelYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_ImpTelYesColumn), value, Me.dt760_088.ChkLst_ImpTelYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ImpTelNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ImpTelNoColumn), Me.dt760_088.ChkLst_ImpTelNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_ImpTelNoColumn), value, Me.dt760_088.ChkLst_ImpTelNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ImpTelUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ImpTelUnNecColumn), Me.dt760_088.ChkLst_ImpTelUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_ImpTelUnNecColumn), value, Me.dt760_088.ChkLst_ImpTelUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ImpTel_IYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ImpTel_IYesColumn), Me.dt760_088.ChkLst_ImpTel_IYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_ImpTel_IYesColumn), value, Me.dt760_088.ChkLst_ImpTel_IYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ImpTel_INo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ImpTel_INoColumn), Me.dt760_088.ChkLst_ImpTel_INoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_ImpTel_INoColumn), value, Me.dt760_088.ChkLst_ImpTel_INoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ImpTel_IUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ImpTel_IUnNecColumn), Me.dt760_088.ChkLst_ImpTel_IUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_ImpTel_IUnNecColumn), value, Me.dt760_088.ChkLst_ImpTel_IUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_AbLasYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_AbLasYesColumn), Me.dt760_088.ChkLst_AbLasYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_AbLasYesColumn), value, Me.dt760_088.ChkLst_AbLasYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_AbLasNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_AbLasNoColumn), Me.dt760_088.ChkLst_AbLasNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_AbLasNoColumn), value, Me.dt760_088.ChkLst_AbLasNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_AbLasUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_AbLasUnNecColumn), Me.dt760_088.ChkLst_AbLasUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_088.ChkLst_AbLasUnNecColumn), value, Me.dt760_088.ChkLst_AbLasUnNecColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
