Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds760_109
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_109Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property T92c2() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T92c2Column), dt760_109.T92c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T92c2Column), value, dt760_109.T92c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T92c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T92c2Column), dt760_109.T92c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T92c3() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T92c3Column), dt760_109.T92c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T92c3Column), value, dt760_109.T92c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T92c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T92c3Column), dt760_109.T92c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T92c4() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T92c4Column), dt760_109.T92c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T92c4Column), value, dt760_109.T92c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T92c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T92c4Column), dt760_109.T92c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T92c5() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T92c5Column), dt760_109.T92c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T92c5Column), value, dt760_109.T92c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T92c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T92c5Column), dt760_109.T92c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T93_Ecc18_Ins() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93_Ecc18_InsColumn), dt760_109.T93_Ecc18_InsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T93_Ecc18_InsColumn), value, dt760_109.T93_Ecc18_InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T93_Ecc18_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93_Ecc18_InsColumn), dt760_109.T93_Ecc18_InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T93_Ecc19_Ins() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93_Ecc19_InsColumn), dt760_109.T93_Ecc19_InsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T93_Ecc19_InsColumn), value, dt760_109.T93_Ecc19_InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T93_Ecc19_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93_Ecc19_InsColumn), dt760_109.T93_Ecc19_InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T93_Ecc20_Ins() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93_Ecc20_InsColumn), dt760_109.T93_Ecc20_InsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T93_Ecc20_InsColumn), value, dt760_109.T93_Ecc20_InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T93_Ecc20_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93_Ecc20_InsColumn), dt760_109.T93_Ecc20_InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T93_Ecc21_Ins() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93_Ecc21_InsColumn), dt760_109.T93_Ecc21_InsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T93_Ecc21_InsColumn), value, dt760_109.T93_Ecc21_InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T93_Ecc21_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93_Ecc21_InsColumn), dt760_109.T93_Ecc21_InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T93c1() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93c1Column), dt760_109.T93c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T93c1Column), value, dt760_109.T93c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T93c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93c1Column), dt760_109.T93c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T93c2() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93c2Column), dt760_109.T93c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T93c2Column), value, dt760_109.T93c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T93c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93c2Column), dt760_109.T93c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T93c3() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93c3Column), dt760_109.T93c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T93c3Column), value, dt760_109.T93c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T93c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93c3Column), dt760_109.T93c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T93c4() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93c4Column), dt760_109.T93c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T93c4Column), value, dt760_109.T93c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T93c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93c4Column), dt760_109.T93c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T93c5() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93c5Column), dt760_109.T93c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T93c5Column), value, dt760_109.T93c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T93c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T93c5Column), dt760_109.T93c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T94_Ecc18_Ins() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T94_Ecc18_InsColumn), dt760_109.T94_Ecc18_InsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T94_Ecc18_InsColumn), value, dt760_109.T94_Ecc18_InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T94_Ecc18_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T94_Ecc18_InsColumn), dt760_109.T94_Ecc18_InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T94_Ecc19_Ins() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T94_Ecc19_InsColumn), dt760_109.T94_Ecc19_InsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T94_Ecc19_InsColumn), value, dt760_109.T94_Ecc19_InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T94_Ecc19_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T94_Ecc19_InsColumn), dt760_109.T94_Ecc19_InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T94_Ecc20_Ins() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T94_Ecc20_InsColumn), dt760_109.T94_Ecc20_InsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T94_Ecc20_InsColumn), value, dt760_109.T94_Ecc20_InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T94_Ecc20_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T94_Ecc20_InsColumn), dt760_109.T94_Ecc20_InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T94_Ecc21_Ins() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T94_Ecc21_InsColumn), dt760_109.T94_Ecc21_InsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T94_Ecc21_InsColumn), value, dt760_109.T94_Ecc21_InsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T94_Ecc21_Ins(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T94_Ecc21_InsColumn), dt760_109.T94_Ecc21_InsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T94c1() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T94c1Column), dt760_109.T94c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T94c1Column), value, dt760_109.T94c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T94c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T94c1Column), dt760_109.T94c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property T94c2() As Long
            Get
                Return GetFieldlong(Me(dt760_109.T94c2Column), dt760_109.T94c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_109.T94c2Column), value, dt760_109.T94c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property T94c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_109.T94c2Column), dt760_109.T94c2Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
