Option Strict Off
Option Explicit On

Partial Public Class ds760_140
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_140Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property Tot_S1_CodA4() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodA4Column), Me.dt760_140.Tot_S1_CodA4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodA4Column), Value, Me.dt760_140.Tot_S1_CodA4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodA4(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodA4Column), Me.dt760_140.Tot_S1_CodA4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodA5() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodA5Column), Me.dt760_140.Tot_S1_CodA5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodA5Column), Value, Me.dt760_140.Tot_S1_CodA5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodA5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodA5Column), Me.dt760_140.Tot_S1_CodA5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodA6() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodA6Column), Me.dt760_140.Tot_S1_CodA6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodA6Column), Value, Me.dt760_140.Tot_S1_CodA6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodA6(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodA6Column), Me.dt760_140.Tot_S1_CodA6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodA7() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodA7Column), Me.dt760_140.Tot_S1_CodA7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodA7Column), Value, Me.dt760_140.Tot_S1_CodA7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodA7(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodA7Column), Me.dt760_140.Tot_S1_CodA7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodA8() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodA8Column), Me.dt760_140.Tot_S1_CodA8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodA8Column), Value, Me.dt760_140.Tot_S1_CodA8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodA8(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodA8Column), Me.dt760_140.Tot_S1_CodA8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodA9() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodA9Column), Me.dt760_140.Tot_S1_CodA9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodA9Column), Value, Me.dt760_140.Tot_S1_CodA9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodA9(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodA9Column), Me.dt760_140.Tot_S1_CodA9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodB1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodB1Column), Me.dt760_140.Tot_S1_CodB1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodB1Column), Value, Me.dt760_140.Tot_S1_CodB1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodB1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodB1Column), Me.dt760_140.Tot_S1_CodB1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodB2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodB2Column), Me.dt760_140.Tot_S1_CodB2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodB2Column), Value, Me.dt760_140.Tot_S1_CodB2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodB2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodB2Column), Me.dt760_140.Tot_S1_CodB2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodB3() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodB3Column), Me.dt760_140.Tot_S1_CodB3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodB3Column), Value, Me.dt760_140.Tot_S1_CodB3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodB3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodB3Column), Me.dt760_140.Tot_S1_CodB3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodB4() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodB4Column), Me.dt760_140.Tot_S1_CodB4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodB4Column), Value, Me.dt760_140.Tot_S1_CodB4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodB4(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodB4Column), Me.dt760_140.Tot_S1_CodB4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodB9() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodB9Column), Me.dt760_140.Tot_S1_CodB9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodB9Column), Value, Me.dt760_140.Tot_S1_CodB9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodB9(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodB9Column), Me.dt760_140.Tot_S1_CodB9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodC1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC1Column), Me.dt760_140.Tot_S1_CodC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodC1Column), Value, Me.dt760_140.Tot_S1_CodC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodC1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC1Column), Me.dt760_140.Tot_S1_CodC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodC2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC2Column), Me.dt760_140.Tot_S1_CodC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodC2Column), Value, Me.dt760_140.Tot_S1_CodC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodC2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC2Column), Me.dt760_140.Tot_S1_CodC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodC3() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC3Column), Me.dt760_140.Tot_S1_CodC3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodC3Column), Value, Me.dt760_140.Tot_S1_CodC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodC3(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC3Column), Me.dt760_140.Tot_S1_CodC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodC4() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC4Column), Me.dt760_140.Tot_S1_CodC4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodC4Column), Value, Me.dt760_140.Tot_S1_CodC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodC4(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC4Column), Me.dt760_140.Tot_S1_CodC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodC5() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC5Column), Me.dt760_140.Tot_S1_CodC5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodC5Column), Value, Me.dt760_140.Tot_S1_CodC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodC5(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC5Column), Me.dt760_140.Tot_S1_CodC5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodC6() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC6Column), Me.dt760_140.Tot_S1_CodC6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodC6Column), Value, Me.dt760_140.Tot_S1_CodC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodC6(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC6Column), Me.dt760_140.Tot_S1_CodC6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Tot_S1_CodC7() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC7Column), Me.dt760_140.Tot_S1_CodC7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_140.Tot_S1_CodC7Column), Value, Me.dt760_140.Tot_S1_CodC7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Tot_S1_CodC7(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.Tot_S1_CodC7Column), Me.dt760_140.Tot_S1_CodC7Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
