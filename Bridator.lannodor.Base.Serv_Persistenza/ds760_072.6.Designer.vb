Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property VarAumVal06() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal06Column), Me.dt760_072.VarAumVal06Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.VarAumVal06Column), value, Me.dt760_072.VarAumVal06Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal06(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal06Column), Me.dt760_072.VarAumVal06Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod07() As String
            Get
                Return GetFieldString(Me(Me.dt760_072.VarAumCod07Column), Me.dt760_072.VarAumCod07Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_072.VarAumCod07Column), value, Me.dt760_072.VarAumCod07Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal07() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal07Column), Me.dt760_072.VarAumVal07Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.VarAumVal07Column), value, Me.dt760_072.VarAumVal07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal07(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal07Column), Me.dt760_072.VarAumVal07Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod08() As String
            Get
                Return GetFieldString(Me(Me.dt760_072.VarAumCod08Column), Me.dt760_072.VarAumCod08Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_072.VarAumCod08Column), value, Me.dt760_072.VarAumCod08Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal08() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal08Column), Me.dt760_072.VarAumVal08Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.VarAumVal08Column), value, Me.dt760_072.VarAumVal08Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal08(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal08Column), Me.dt760_072.VarAumVal08Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod10() As String
            Get
                Return GetFieldString(Me(Me.dt760_072.VarAumCod10Column), Me.dt760_072.VarAumCod10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_072.VarAumCod10Column), value, Me.dt760_072.VarAumCod10Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal10() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal10Column), Me.dt760_072.VarAumVal10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.VarAumVal10Column), value, Me.dt760_072.VarAumVal10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal10Column), Me.dt760_072.VarAumVal10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod11() As String
            Get
                Return GetFieldString(Me(Me.dt760_072.VarAumCod11Column), Me.dt760_072.VarAumCod11Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_072.VarAumCod11Column), value, Me.dt760_072.VarAumCod11Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal11() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal11Column), Me.dt760_072.VarAumVal11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.VarAumVal11Column), value, Me.dt760_072.VarAumVal11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal11Column), Me.dt760_072.VarAumVal11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod12() As String
            Get
                Return GetFieldString(Me(Me.dt760_072.VarAumCod12Column), Me.dt760_072.VarAumCod12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_072.VarAumCod12Column), value, Me.dt760_072.VarAumCod12Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal12() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal12Column), Me.dt760_072.VarAumVal12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.VarAumVal12Column), value, Me.dt760_072.VarAumVal12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal12Column), Me.dt760_072.VarAumVal12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod13() As String
            Get
                Return GetFieldString(Me(Me.dt760_072.VarAumCod13Column), Me.dt760_072.VarAumCod13Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_072.VarAumCod13Column), value, Me.dt760_072.VarAumCod13Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal13() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal13Column), Me.dt760_072.VarAumVal13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.VarAumVal13Column), value, Me.dt760_072.VarAumVal13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal13(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal13Column), Me.dt760_072.VarAumVal13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod14() As String
            Get
                Return GetFieldString(Me(Me.dt760_072.VarAumCod14Column), Me.dt760_072.VarAumCod14Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_072.VarAumCod14Column), value, Me.dt760_072.VarAumCod14Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal14() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal14Column), Me.dt760_072.VarAumVal14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.VarAumVal14Column), value, Me.dt760_072.VarAumVal14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal14(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal14Column), Me.dt760_072.VarAumVal14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod15() As String
            Get
                Return GetFieldString(Me(Me.dt760_072.VarAumCod15Column), Me.dt760_072.VarAumCod15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_072.VarAumCod15Column), value, Me.dt760_072.VarAumCod15Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal15() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal15Column), Me.dt760_072.VarAumVal15Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.VarAumVal15Column), value, Me.dt760_072.VarAumVal15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal15(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal15Column), Me.dt760_072.VarAumVal15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod16() As String
            Get
                Return GetFieldString(Me(Me.dt760_072.VarAumCod16Column), Me.dt760_072.VarAumCod16Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_072.VarAumCod16Column), value, Me.dt760_072.VarAumCod16Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal16() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal16Column), Me.dt760_072.VarAumVal16Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.VarAumVal16Column), value, Me.dt760_072.VarAumVal16Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal16(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal16Column), Me.dt760_072.VarAumVal16Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod17() As String
            Get
                Return GetFieldString(Me(Me.dt760_072.VarAumCod17Column), Me.dt760_072.VarAumCod17Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_072.VarAumCod17Column), value, Me.dt760_072.VarAumCod17Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal17() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal17Column), Me.dt760_072.VarAumVal17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.VarAumVal17Column), value, Me.dt760_072.VarAumVal17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal17Column), Me.dt760_072.VarAumVal17Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VarAumCod18() As String
            Get
                Return GetFieldString(Me(Me.dt760_072.VarAumCod18Column), Me.dt760_072.VarAumCod18Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_072.VarAumCod18Column), value, Me.dt760_072.VarAumCod18Column.ColumnName)
            End Set
        End Property

        Public Property VarAumVal18() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal18Column), Me.dt760_072.VarAumVal18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_072.VarAumVal18Column), value, Me.dt760_072.VarAumVal18Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VarAumVal18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_072.VarAumVal18Column), Me.dt760_072.VarAumVal18Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
