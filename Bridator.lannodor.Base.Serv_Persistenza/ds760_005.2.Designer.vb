Option Strict Off
Option Explicit On

Partial Public Class ds760_005
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property C_6() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.C_6Column), Me.dt760_005.C_6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.C_6Column), value, Me.dt760_005.C_6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.C_6Column), Me.dt760_005.C_6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S11Piena_1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S11Piena_1Column), Me.dt760_005.S11Piena_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.S11Piena_1Column), value, Me.dt760_005.S11Piena_1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S11Piena_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S11Piena_1Column), Me.dt760_005.S11Piena_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S11Piena_2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S11Piena_2Column), Me.dt760_005.S11Piena_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.S11Piena_2Column), value, Me.dt760_005.S11Piena_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S11Piena_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S11Piena_2Column), Me.dt760_005.S11Piena_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S11Piena_3() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S11Piena_3Column), Me.dt760_005.S11Piena_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.S11Piena_3Column), value, Me.dt760_005.S11Piena_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S11Piena_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S11Piena_3Column), Me.dt760_005.S11Piena_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S11Piena_4() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S11Piena_4Column), Me.dt760_005.S11Piena_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.S11Piena_4Column), value, Me.dt760_005.S11Piena_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S11Piena_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S11Piena_4Column), Me.dt760_005.S11Piena_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S11Piena_5() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S11Piena_5Column), Me.dt760_005.S11Piena_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.S11Piena_5Column), value, Me.dt760_005.S11Piena_5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S11Piena_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S11Piena_5Column), Me.dt760_005.S11Piena_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S11Piena_6() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S11Piena_6Column), Me.dt760_005.S11Piena_6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.S11Piena_6Column), value, Me.dt760_005.S11Piena_6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S11Piena_6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S11Piena_6Column), Me.dt760_005.S11Piena_6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdIll_1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdIll_1Column), Me.dt760_005.PerdIll_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.PerdIll_1Column), value, Me.dt760_005.PerdIll_1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdIll_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdIll_1Column), Me.dt760_005.PerdIll_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdIll_2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdIll_2Column), Me.dt760_005.PerdIll_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.PerdIll_2Column), value, Me.dt760_005.PerdIll_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdIll_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdIll_2Column), Me.dt760_005.PerdIll_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdIll_3() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdIll_3Column), Me.dt760_005.PerdIll_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.PerdIll_3Column), value, Me.dt760_005.PerdIll_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdIll_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdIll_3Column), Me.dt760_005.PerdIll_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdIll_4() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdIll_4Column), Me.dt760_005.PerdIll_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.PerdIll_4Column), value, Me.dt760_005.PerdIll_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdIll_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdIll_4Column), Me.dt760_005.PerdIll_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdIll_5() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdIll_5Column), Me.dt760_005.PerdIll_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.PerdIll_5Column), value, Me.dt760_005.PerdIll_5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdIll_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdIll_5Column), Me.dt760_005.PerdIll_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdIll_6() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdIll_6Column), Me.dt760_005.PerdIll_6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.PerdIll_6Column), value, Me.dt760_005.PerdIll_6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdIll_6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdIll_6Column), Me.dt760_005.PerdIll_6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdite_1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_1Column), Me.dt760_005.TotPerdite_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.TotPerdite_1Column), value, Me.dt760_005.TotPerdite_1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdite_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_1Column), Me.dt760_005.TotPerdite_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdite_2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_2Column), Me.dt760_005.TotPerdite_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.TotPerdite_2Column), value, Me.dt760_005.TotPerdite_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdite_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_2Column), Me.dt760_005.TotPerdite_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdite_3() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_3Column), Me.dt760_005.TotPerdite_3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.TotPerdite_3Column), value, Me.dt760_005.TotPerdite_3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdite_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_3Column), Me.dt760_005.TotPerdite_3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdite_4() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_4Column), Me.dt760_005.TotPerdite_4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.TotPerdite_4Column), value, Me.dt760_005.TotPerdite_4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdite_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_4Column), Me.dt760_005.TotPerdite_4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdite_5() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_5Column), Me.dt760_005.TotPerdite_5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.TotPerdite_5Column), value, Me.dt760_005.TotPerdite_5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdite_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_5Column), Me.dt760_005.TotPerdite_5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerdite_6() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_6Column), Me.dt760_005.TotPerdite_6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.TotPerdite_6Column), value, Me.dt760_005.TotPerdite_6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdite_6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.TotPerdite_6Column), Me.dt760_005.TotPerdite_6Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
