Partial Public Class dsAnagrafica760
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_100Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property NumE_S_RF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RFColumn), Me.dt760_100.NumE_S_RFColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_RFColumn), value, Me.dt760_100.NumE_S_RFColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S_RG_Qua() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RG_QuaColumn), Me.dt760_100.NumE_S_RG_QuaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_RG_QuaColumn), value, Me.dt760_100.NumE_S_RG_QuaColumn.ColumnName)
            End Set
        End Property
        Public Property NumE_S_RG() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RGColumn), Me.dt760_100.NumE_S_RGColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_RGColumn), value, Me.dt760_100.NumE_S_RGColumn.ColumnName)
            End Set
        End Property
        Public Property NumE_S_RN_Qua() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RN_QuaColumn), Me.dt760_100.NumE_S_RN_QuaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_RN_QuaColumn), value, Me.dt760_100.NumE_S_RN_QuaColumn.ColumnName)
            End Set
        End Property
        Public Property NumE_S_RN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RNColumn), Me.dt760_100.NumE_S_RNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_RNColumn), value, Me.dt760_100.NumE_S_RNColumn.ColumnName)
            End Set
        End Property
        Public Property NumE_S_Energia() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_EnergiaColumn), Me.dt760_100.NumE_S_EnergiaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_EnergiaColumn), value, Me.dt760_100.NumE_S_EnergiaColumn.ColumnName)
            End Set
        End Property


        Public Property NumE_S_Estremi() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_EstremiColumn), Me.dt760_100.NumE_S_EstremiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_EstremiColumn), value, Me.dt760_100.NumE_S_EstremiColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S_Abruzzo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_AbruzzoColumn), Me.dt760_100.NumE_S_AbruzzoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_AbruzzoColumn), value, Me.dt760_100.NumE_S_AbruzzoColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S_SocColl() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_SocCollColumn), Me.dt760_100.NumE_S_SocCollColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_SocCollColumn), value, Me.dt760_100.NumE_S_SocCollColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_ZFU() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_ZFUColumn), Me.dt760_100.NumS_ZFUColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_ZFUColumn), value, Me.dt760_100.NumS_ZFUColumn.ColumnName)
            End Set
        End Property
        Public Property NumS_ZES() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_ZESColumn), Me.dt760_100.NumS_ZESColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumS_ZESColumn), value, Me.dt760_100.NumS_ZESColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_ZES() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_ZESColumn), Me.dt760_100.NumE_ZESColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_ZESColumn), value, Me.dt760_100.NumE_ZESColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S_CanoneRAI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_CanoneRAIColumn), Me.dt760_100.NumE_S_CanoneRAIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_CanoneRAIColumn), value, Me.dt760_100.NumE_S_CanoneRAIColumn.ColumnName)
            End Set
        End Property
        Public Property NumE_S_consorzi() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_consorziColumn), Me.dt760_100.NumE_S_consorziColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_consorziColumn), value, Me.dt760_100.NumE_S_consorziColumn.ColumnName)
            End Set
        End Property
        Public Property NumE_S_ACE() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_ACEColumn), Me.dt760_100.NumE_S_ACEColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_ACEColumn), value, Me.dt760_100.NumE_S_ACEColumn.ColumnName)
            End Set
        End Property
        Public Property NumE_S150() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S150Column), Me.dt760_100.NumE_S150Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S150Column), value, Me.dt760_100.NumE_S150Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S153() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S153Column), Me.dt760_100.NumE_S153Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S153Column), value, Me.dt760_100.NumE_S153Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S155() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S155Column), Me.dt760_100.NumE_S155Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S155Column), value, Me.dt760_100.NumE_S155Column.ColumnName)
            End Set
        End Property

        Public Property NumE_S160() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S160Column), Me.dt760_100.NumE_S160Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S160Column), value, Me.dt760_100.NumE_S160Column.ColumnName)
            End Set
        End Property

        Public Property NumE_ErrCont() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_ErrContColumn), Me.dt760_100.NumE_ErrContColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_ErrContColumn), value, Me.dt760_100.NumE_ErrContColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_W() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_WColumn), Me.dt760_100.NumE_WColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_WColumn), value, Me.dt760_100.NumE_WColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_Z() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_ZColumn), Me.dt760_100.NumE_ZColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_ZColumn), value, Me.dt760_100.NumE_ZColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_AC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_ACColumn), Me.dt760_100.NumE_ACColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_ACColumn), value, Me.dt760_100.NumE_ACColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_FC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_FCColumn), Me.dt760_100.NumE_FCColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_FCColumn), value, Me.dt760_100.NumE_FCColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_DI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_DIColumn), Me.dt760_100.NumE_DIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_DIColumn), value, Me.dt760_100.NumE_DIColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_Irap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_IrapColumn), Me.dt760_100.NumE_IrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_IrapColumn), value, Me.dt760_100.NumE_IrapColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_Irap_5() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_Irap_5Column), Me.dt760_100.NumE_Irap_5Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_Irap_5Column), value, Me.dt760_100.NumE_Irap_5Column.ColumnName)
            End Set
        End Property

        Public Property NumE_Irap_6() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_Irap_6Column), Me.dt760_100.NumE_Irap_6Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_Irap_6Column), value, Me.dt760_100.NumE_Irap_6Column.ColumnName)
            End Set
        End Property

        Public Property NumE_Irap_7() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_Irap_7Column), Me.dt760_100.NumE_Irap_7Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_Irap_7Column), value, Me.dt760_100.NumE_Irap_7Column.ColumnName)
            End Set
        End Property
    End Class
End Class
