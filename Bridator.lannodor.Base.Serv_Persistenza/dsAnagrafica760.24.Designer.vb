Option Strict Off
Option Explicit On



Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property NumE_USezI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_USezIColumn), Me.dt760_100.NumE_USezIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_USezIColumn), Value, Me.dt760_100.NumE_USezIColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_USezIV_TitEff() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_USezIV_TitEffColumn), Me.dt760_100.NumE_USezIV_TitEffColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_USezIV_TitEffColumn), Value, Me.dt760_100.NumE_USezIV_TitEffColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_USezIV_Cumulo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_USezIV_CumuloColumn), Me.dt760_100.NumE_USezIV_CumuloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_USezIV_CumuloColumn), Value, Me.dt760_100.NumE_USezIV_CumuloColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_USezVIA() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_USezVIAColumn), Me.dt760_100.NumE_USezVIAColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_USezVIAColumn), Value, Me.dt760_100.NumE_USezVIAColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_USezVIB() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_USezVIBColumn), Me.dt760_100.NumE_USezVIBColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_USezVIBColumn), Value, Me.dt760_100.NumE_USezVIBColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_USezVIC_3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_USezVIC_3Column), Me.dt760_100.NumE_USezVIC_3Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_USezVIC_3Column), Value, Me.dt760_100.NumE_USezVIC_3Column.ColumnName)
            End Set
        End Property

        Public Property NumE_USezVIC_4() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_USezVIC_4Column), Me.dt760_100.NumE_USezVIC_4Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_USezVIC_4Column), Value, Me.dt760_100.NumE_USezVIC_4Column.ColumnName)
            End Set
        End Property

        Public Property NumE_USezVIC_5() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_USezVIC_5Column), Me.dt760_100.NumE_USezVIC_5Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_USezVIC_5Column), Value, Me.dt760_100.NumE_USezVIC_5Column.ColumnName)
            End Set
        End Property

        Public Property NumE_T() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_TColumn), Me.dt760_100.NumE_TColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_TColumn), Value, Me.dt760_100.NumE_TColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_TSezIII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_TSezIIIColumn), Me.dt760_100.NumE_TSezIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_TSezIIIColumn), Value, Me.dt760_100.NumE_TSezIIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_TSezPart() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_TSezPartColumn), Me.dt760_100.NumE_TSezPartColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_TSezPartColumn), Value, Me.dt760_100.NumE_TSezPartColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_T8() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_T8Column), Me.dt760_100.NumE_T8Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_T8Column), Value, Me.dt760_100.NumE_T8Column.ColumnName)
            End Set
        End Property

        Public Property NumE_K() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_KColumn), Me.dt760_100.NumE_KColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_KColumn), Value, Me.dt760_100.NumE_KColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_O() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_OColumn), Me.dt760_100.NumE_OColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_OColumn), Value, Me.dt760_100.NumE_OColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_SColumn), Me.dt760_100.NumE_SColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_SColumn), Value, Me.dt760_100.NumE_SColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S_CFCF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_CFCFColumn), Me.dt760_100.NumE_S_CFCFColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_CFCFColumn), Value, Me.dt760_100.NumE_S_CFCFColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S_CFCG() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_CFCGColumn), Me.dt760_100.NumE_S_CFCGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_CFCGColumn), Value, Me.dt760_100.NumE_S_CFCGColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S_AccCedRF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_AccCedRFColumn), Me.dt760_100.NumE_S_AccCedRFColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_AccCedRFColumn), Value, Me.dt760_100.NumE_S_AccCedRFColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S_AccCedRG() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_AccCedRGColumn), Me.dt760_100.NumE_S_AccCedRGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_AccCedRGColumn), Value, Me.dt760_100.NumE_S_AccCedRGColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S_AccCedRH() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_AccCedRHColumn), Me.dt760_100.NumE_S_AccCedRHColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_AccCedRHColumn), Value, Me.dt760_100.NumE_S_AccCedRHColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S_RC_Qua() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RC_QuaColumn), Me.dt760_100.NumE_S_RC_QuaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_RC_QuaColumn), Value, Me.dt760_100.NumE_S_RC_QuaColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S_RC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RCColumn), Me.dt760_100.NumE_S_RCColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_RCColumn), Value, Me.dt760_100.NumE_S_RCColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S_RD_Qua() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RD_QuaColumn), Me.dt760_100.NumE_S_RD_QuaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_RD_QuaColumn), Value, Me.dt760_100.NumE_S_RD_QuaColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S_RD() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RDColumn), Me.dt760_100.NumE_S_RDColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_RDColumn), Value, Me.dt760_100.NumE_S_RDColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S_RE_Qua() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RE_QuaColumn), Me.dt760_100.NumE_S_RE_QuaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_RE_QuaColumn), Value, Me.dt760_100.NumE_S_RE_QuaColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S_RE() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_REColumn), Me.dt760_100.NumE_S_REColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_REColumn), Value, Me.dt760_100.NumE_S_REColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S_RH() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RHColumn), Me.dt760_100.NumE_S_RHColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_RHColumn), Value, Me.dt760_100.NumE_S_RHColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_S_RF_Qua() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_S_RF_QuaColumn), Me.dt760_100.NumE_S_RF_QuaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_S_RF_QuaColumn), Value, Me.dt760_100.NumE_S_RF_QuaColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
