Partial Public Class ds760_166
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_166Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property N1_E_Minimo() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N1_E_MinimoColumn), dt760_166.N1_E_MinimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N1_E_MinimoColumn), value, dt760_166.N1_E_MinimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_E_Minimo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N1_E_MinimoColumn), dt760_166.N1_E_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N1_E_Massimo() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N1_E_MassimoColumn), dt760_166.N1_E_MassimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N1_E_MassimoColumn), value, dt760_166.N1_E_MassimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_E_Massimo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N1_E_MassimoColumn), dt760_166.N1_E_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N1_E_Perc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N1_E_PercColumn), dt760_166.N1_E_PercColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N1_E_PercColumn), value, dt760_166.N1_E_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N1_E_Perc(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N1_E_PercColumn), dt760_166.N1_E_PercColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N2_E_Da() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_E_DaColumn), dt760_166.N2_E_DaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N2_E_DaColumn), value, dt760_166.N2_E_DaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_E_Da(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_E_DaColumn), dt760_166.N2_E_DaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N2_E_A() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_E_AColumn), dt760_166.N2_E_AColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N2_E_AColumn), value, dt760_166.N2_E_AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_E_A(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_E_AColumn), dt760_166.N2_E_AColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N2_E_Minimo() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_E_MinimoColumn), dt760_166.N2_E_MinimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N2_E_MinimoColumn), value, dt760_166.N2_E_MinimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_E_Minimo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_E_MinimoColumn), dt760_166.N2_E_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N2_E_Massimo() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_E_MassimoColumn), dt760_166.N2_E_MassimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N2_E_MassimoColumn), value, dt760_166.N2_E_MassimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_E_Massimo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_E_MassimoColumn), dt760_166.N2_E_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N2_E_Perc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_E_PercColumn), dt760_166.N2_E_PercColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N2_E_PercColumn), value, dt760_166.N2_E_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N2_E_Perc(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N2_E_PercColumn), dt760_166.N2_E_PercColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N3_E_Da() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_E_DaColumn), dt760_166.N3_E_DaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N3_E_DaColumn), value, dt760_166.N3_E_DaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_E_Da(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_E_DaColumn), dt760_166.N3_E_DaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N3_E_A() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_E_AColumn), dt760_166.N3_E_AColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N3_E_AColumn), value, dt760_166.N3_E_AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_E_A(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_E_AColumn), dt760_166.N3_E_AColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N3_E_Minimo() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_E_MinimoColumn), dt760_166.N3_E_MinimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N3_E_MinimoColumn), value, dt760_166.N3_E_MinimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_E_Minimo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_E_MinimoColumn), dt760_166.N3_E_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N3_E_Massimo() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_E_MassimoColumn), dt760_166.N3_E_MassimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N3_E_MassimoColumn), value, dt760_166.N3_E_MassimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_E_Massimo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_E_MassimoColumn), dt760_166.N3_E_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N3_E_Perc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_E_PercColumn), dt760_166.N3_E_PercColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N3_E_PercColumn), value, dt760_166.N3_E_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_E_Perc(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N3_E_PercColumn), dt760_166.N3_E_PercColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N4_E_Da() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N4_E_DaColumn), dt760_166.N4_E_DaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N4_E_DaColumn), value, dt760_166.N4_E_DaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_E_Da(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N4_E_DaColumn), dt760_166.N4_E_DaColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N4_E_A() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N4_E_AColumn), dt760_166.N4_E_AColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N4_E_AColumn), value, dt760_166.N4_E_AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_E_A(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N4_E_AColumn), dt760_166.N4_E_AColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N4_E_Minimo() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N4_E_MinimoColumn), dt760_166.N4_E_MinimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N4_E_MinimoColumn), value, dt760_166.N4_E_MinimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_E_Minimo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N4_E_MinimoColumn), dt760_166.N4_E_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N4_E_Massimo() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N4_E_MassimoColumn), dt760_166.N4_E_MassimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N4_E_MassimoColumn), value, dt760_166.N4_E_MassimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_E_Massimo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N4_E_MassimoColumn), dt760_166.N4_E_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N4_E_Perc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N4_E_PercColumn), dt760_166.N4_E_PercColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N4_E_PercColumn), value, dt760_166.N4_E_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_E_Perc(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N4_E_PercColumn), dt760_166.N4_E_PercColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N5_E_Da() As Decimal
            Get
                Return GetFieldDec(Me(dt760_166.N5_E_DaColumn), dt760_166.N5_E_DaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_166.N5_E_DaColumn), value, dt760_166.N5_E_DaColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
