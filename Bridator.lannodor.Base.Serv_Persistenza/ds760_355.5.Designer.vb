Option Strict Off
Option Explicit On

Partial Public Class ds760_355
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_355Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property F98_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F98_c3Column), Me.dt760_355.F98_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F98_c3Column), value, Me.dt760_355.F98_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F98_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F98_c3Column), Me.dt760_355.F98_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F98_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F98_c4Column), Me.dt760_355.F98_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F98_c4Column), value, Me.dt760_355.F98_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F98_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F98_c4Column), Me.dt760_355.F98_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F99CodA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F99CodAColumn), Me.dt760_355.F99CodAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F99CodAColumn), value, Me.dt760_355.F99CodAColumn.ColumnName)
            End Set
        End Property

        Public Property F99ImpA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F99ImpAColumn), Me.dt760_355.F99ImpAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F99ImpAColumn), value, Me.dt760_355.F99ImpAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F99ImpA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F99ImpAColumn), Me.dt760_355.F99ImpAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F99CodB() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F99CodBColumn), Me.dt760_355.F99CodBColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F99CodBColumn), value, Me.dt760_355.F99CodBColumn.ColumnName)
            End Set
        End Property

        Public Property F99ImpB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F99ImpBColumn), Me.dt760_355.F99ImpBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F99ImpBColumn), value, Me.dt760_355.F99ImpBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F99ImpB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F99ImpBColumn), Me.dt760_355.F99ImpBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F99CodC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F99CodCColumn), Me.dt760_355.F99CodCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F99CodCColumn), value, Me.dt760_355.F99CodCColumn.ColumnName)
            End Set
        End Property

        Public Property F99ImpC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F99ImpCColumn), Me.dt760_355.F99ImpCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F99ImpCColumn), value, Me.dt760_355.F99ImpCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F99ImpC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F99ImpCColumn), Me.dt760_355.F99ImpCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F99CodD() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F99CodDColumn), Me.dt760_355.F99CodDColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F99CodDColumn), value, Me.dt760_355.F99CodDColumn.ColumnName)
            End Set
        End Property

        Public Property F99ImpD() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F99ImpDColumn), Me.dt760_355.F99ImpDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F99ImpDColumn), value, Me.dt760_355.F99ImpDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F99ImpD(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F99ImpDColumn), Me.dt760_355.F99ImpDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F99() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F99Column), Me.dt760_355.F99Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F99Column), value, Me.dt760_355.F99Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F99(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F99Column), Me.dt760_355.F99Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F100CodA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F100CodAColumn), Me.dt760_355.F100CodAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F100CodAColumn), value, Me.dt760_355.F100CodAColumn.ColumnName)
            End Set
        End Property

        Public Property F100ImpA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F100ImpAColumn), Me.dt760_355.F100ImpAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F100ImpAColumn), value, Me.dt760_355.F100ImpAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F100ImpA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F100ImpAColumn), Me.dt760_355.F100ImpAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F100CodB() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F100CodBColumn), Me.dt760_355.F100CodBColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F100CodBColumn), value, Me.dt760_355.F100CodBColumn.ColumnName)
            End Set
        End Property

        Public Property F100ImpB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F100ImpBColumn), Me.dt760_355.F100ImpBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F100ImpBColumn), value, Me.dt760_355.F100ImpBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F100ImpB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F100ImpBColumn), Me.dt760_355.F100ImpBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F100CodC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F100CodCColumn), Me.dt760_355.F100CodCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F100CodCColumn), value, Me.dt760_355.F100CodCColumn.ColumnName)
            End Set
        End Property

        Public Property F100ImpC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F100ImpCColumn), Me.dt760_355.F100ImpCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F100ImpCColumn), value, Me.dt760_355.F100ImpCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F100ImpC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F100ImpCColumn), Me.dt760_355.F100ImpCColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F100CodD() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F100CodDColumn), Me.dt760_355.F100CodDColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F100CodDColumn), value, Me.dt760_355.F100CodDColumn.ColumnName)
            End Set
        End Property

        Public Property F100ImpD() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F100ImpDColumn), Me.dt760_355.F100ImpDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F100ImpDColumn), value, Me.dt760_355.F100ImpDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F100ImpD(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F100ImpDColumn), Me.dt760_355.F100ImpDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F100() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F100Column), Me.dt760_355.F100Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F100Column), value, Me.dt760_355.F100Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F100(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F100Column), Me.dt760_355.F100Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F101() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F101Column), Me.dt760_355.F101Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F101Column), value, Me.dt760_355.F101Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F101(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F101Column), Me.dt760_355.F101Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F102CodA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F102CodAColumn), Me.dt760_355.F102CodAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_355.F102CodAColumn), value, Me.dt760_355.F102CodAColumn.ColumnName)
            End Set
        End Property

        Public Property F102ImpA() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F102ImpAColumn), Me.dt760_355.F102ImpAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F102ImpAColumn), value, Me.dt760_355.F102ImpAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F102ImpA(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F102ImpAColumn), Me.dt760_355.F102ImpAColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
