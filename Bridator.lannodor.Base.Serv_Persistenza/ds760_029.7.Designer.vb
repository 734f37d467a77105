Partial Public Class ds760_029
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property Q43c4_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c4_IresColumn), dt760_029.Q43c4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q43c4_IresColumn), Value, dt760_029.Q43c4_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c4_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c4_IresColumn), dt760_029.Q43c4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c5_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c5_IresColumn), dt760_029.Q43c5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q43c5_IresColumn), Value, dt760_029.Q43c5_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c5_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c5_IresColumn), dt760_029.Q43c5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c6_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c6_IresColumn), dt760_029.Q43c6_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q43c6_IresColumn), Value, dt760_029.Q43c6_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c6_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c6_IresColumn), dt760_029.Q43c6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c7_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c7_IresColumn), dt760_029.Q43c7_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q43c7_IresColumn), Value, dt760_029.Q43c7_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c7_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c7_IresColumn), dt760_029.Q43c7_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c8_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c8_IresColumn), dt760_029.Q43c8_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q43c8_IresColumn), Value, dt760_029.Q43c8_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c8_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c8_IresColumn), dt760_029.Q43c8_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c9_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c9_IresColumn), dt760_029.Q43c9_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q43c9_IresColumn), Value, dt760_029.Q43c9_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c9_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c9_IresColumn), dt760_029.Q43c9_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c10_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c10_IresColumn), dt760_029.Q43c10_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q43c10_IresColumn), Value, dt760_029.Q43c10_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c10_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c10_IresColumn), dt760_029.Q43c10_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c11_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c11_IresColumn), dt760_029.Q43c11_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q43c11_IresColumn), Value, dt760_029.Q43c11_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c11_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c11_IresColumn), dt760_029.Q43c11_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c12_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c12_IresColumn), dt760_029.Q43c12_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q43c12_IresColumn), Value, dt760_029.Q43c12_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c12_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c12_IresColumn), dt760_029.Q43c12_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43AltreDetr_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43AltreDetr_IresColumn), dt760_029.Q43AltreDetr_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q43AltreDetr_IresColumn), Value, dt760_029.Q43AltreDetr_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43AltreDetr_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43AltreDetr_IresColumn), dt760_029.Q43AltreDetr_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c13_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c13_IresColumn), dt760_029.Q43c13_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q43c13_IresColumn), Value, dt760_029.Q43c13_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c13_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c13_IresColumn), dt760_029.Q43c13_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c14_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c14_IresColumn), dt760_029.Q43c14_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q43c14_IresColumn), Value, dt760_029.Q43c14_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c14_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c14_IresColumn), dt760_029.Q43c14_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43AlloggiSoc_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43AlloggiSoc_IresColumn), dt760_029.Q43AlloggiSoc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q43AlloggiSoc_IresColumn), Value, dt760_029.Q43AlloggiSoc_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43AlloggiSoc_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43AlloggiSoc_IresColumn), dt760_029.Q43AlloggiSoc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43AltriCre_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43AltriCre_IresColumn), dt760_029.Q43AltriCre_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q43AltriCre_IresColumn), Value, dt760_029.Q43AltriCre_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43AltriCre_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43AltriCre_IresColumn), dt760_029.Q43AltriCre_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43c15_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c15_IresColumn), dt760_029.Q43c15_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q43c15_IresColumn), Value, dt760_029.Q43c15_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43c15_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43c15_IresColumn), dt760_029.Q43c15_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q43ImpAcc_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43ImpAcc_IresColumn), dt760_029.Q43ImpAcc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q43ImpAcc_IresColumn), Value, dt760_029.Q43ImpAcc_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q43ImpAcc_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q43ImpAcc_IresColumn), dt760_029.Q43ImpAcc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62Redd_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q62Redd_IresColumn), dt760_029.Q62Redd_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q62Redd_IresColumn), Value, dt760_029.Q62Redd_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62Redd_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q62Redd_IresColumn), dt760_029.Q62Redd_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q62ImpEst_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q62ImpEst_IresColumn), dt760_029.Q62ImpEst_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q62ImpEst_IresColumn), Value, dt760_029.Q62ImpEst_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q62ImpEst_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q62ImpEst_IresColumn), dt760_029.Q62ImpEst_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Q62Totale_Ires() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_029.Q62Totale_IresColumn), dt760_029.Q62Totale_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me.Item(dt760_029.Q62Totale_IresColumn), Value, dt760_029.Q62Totale_IresColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
