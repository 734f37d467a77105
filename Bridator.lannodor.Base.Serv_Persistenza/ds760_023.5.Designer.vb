Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_023
    Inherits DataSetBase

    Partial Public Class _760_023Row
        Inherits DataRowBase

        Public Property TotImpVI_Ires() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.TotImpVI_IresColumn), Me.dt760_023.TotImpVI_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_023.TotImpVI_IresColumn), Value, Me.dt760_023.TotImpVI_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpVI_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.TotImpVI_IresColumn), Me.dt760_023.TotImpVI_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotImpVI_Irap() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.TotImpVI_IrapColumn), Me.dt760_023.TotImpVI_IrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_023.TotImpVI_IrapColumn), Value, Me.dt760_023.TotImpVI_IrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpVI_Irap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.TotImpVI_IrapColumn), Me.dt760_023.TotImpVI_IrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q28SaldoIres() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q28SaldoIresColumn), Me.dt760_023.Q28SaldoIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_023.Q28SaldoIresColumn), Value, Me.dt760_023.Q28SaldoIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q28SaldoIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q28SaldoIresColumn), Me.dt760_023.Q28SaldoIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q28ImpIres() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q28ImpIresColumn), Me.dt760_023.Q28ImpIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_023.Q28ImpIresColumn), Value, Me.dt760_023.Q28ImpIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q28ImpIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q28ImpIresColumn), Me.dt760_023.Q28ImpIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q28c3() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q28c3Column), Me.dt760_023.Q28c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_023.Q28c3Column), Value, Me.dt760_023.Q28c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q28c3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q28c3Column), Me.dt760_023.Q28c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q28c4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q28c4Column), Me.dt760_023.Q28c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_023.Q28c4Column), Value, Me.dt760_023.Q28c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q28c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q28c4Column), Me.dt760_023.Q28c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q28SaldoIrap() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q28SaldoIrapColumn), Me.dt760_023.Q28SaldoIrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_023.Q28SaldoIrapColumn), Value, Me.dt760_023.Q28SaldoIrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q28SaldoIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q28SaldoIrapColumn), Me.dt760_023.Q28SaldoIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q28AliqIrap() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q28AliqIrapColumn), Me.dt760_023.Q28AliqIrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_023.Q28AliqIrapColumn), Value, Me.dt760_023.Q28AliqIrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q28AliqIrap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q28AliqIrapColumn), Me.dt760_023.Q28AliqIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q28ImpIrap() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q28ImpIrapColumn), Me.dt760_023.Q28ImpIrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_023.Q28ImpIrapColumn), Value, Me.dt760_023.Q28ImpIrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q28ImpIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q28ImpIrapColumn), Me.dt760_023.Q28ImpIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q28AliqMaggIrap() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q28AliqMaggIrapColumn), Me.dt760_023.Q28AliqMaggIrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_023.Q28AliqMaggIrapColumn), Value, Me.dt760_023.Q28AliqMaggIrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q28AliqMaggIrap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_023.Q28AliqMaggIrapColumn), Me.dt760_023.Q28AliqMaggIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q28ImpMaggIrap() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q28ImpMaggIrapColumn), Me.dt760_023.Q28ImpMaggIrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_023.Q28ImpMaggIrapColumn), Value, Me.dt760_023.Q28ImpMaggIrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q28ImpMaggIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q28ImpMaggIrapColumn), Me.dt760_023.Q28ImpMaggIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q28Tot() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q28TotColumn), Me.dt760_023.Q28TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_023.Q28TotColumn), Value, Me.dt760_023.Q28TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q28Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q28TotColumn), Me.dt760_023.Q28TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q33c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q33c1Column), Me.dt760_023.Q33c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_023.Q33c1Column), Value, Me.dt760_023.Q33c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q33c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q33c1Column), Me.dt760_023.Q33c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q33c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q33c2Column), Me.dt760_023.Q33c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_023.Q33c2Column), Value, Me.dt760_023.Q33c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q33c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q33c2Column), Me.dt760_023.Q33c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q34c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q34c1Column), Me.dt760_023.Q34c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_023.Q34c1Column), Value, Me.dt760_023.Q34c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q34c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q34c1Column), Me.dt760_023.Q34c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q34c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q34c2Column), Me.dt760_023.Q34c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_023.Q34c2Column), Value, Me.dt760_023.Q34c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q34c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q34c2Column), Me.dt760_023.Q34c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q35() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q35Column), Me.dt760_023.Q35Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_023.Q35Column), Value, Me.dt760_023.Q35Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q35Column), Me.dt760_023.Q35Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumMod_Q36() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_023.NumMod_Q36Column), Me.dt760_023.NumMod_Q36Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me.Item(Me.dt760_023.NumMod_Q36Column), Value, Me.dt760_023.NumMod_Q36Column.ColumnName)
            End Set
        End Property

        Public Property Conf() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_023.ConfColumn), Me.dt760_023.ConfColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_023.ConfColumn), Value, Me.dt760_023.ConfColumn.ColumnName)
            End Set
        End Property

        Public Property Q37c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_023.Q37c1Column), Me.dt760_023.Q37c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me.Item(Me.dt760_023.Q37c1Column), Value, Me.dt760_023.Q37c1Column.ColumnName)
            End Set
        End Property

    End Class

End Class
