Option Strict Off
Option Explicit On

Partial Public Class ds760_199
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_199Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Overloads Property S184Perdite() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S184PerditeColumn), Me.dt760_199.S184PerditeColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S184PerditeColumn), value, Me.dt760_199.S184PerditeColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S184Perdite(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S184PerditeColumn), Me.dt760_199.S184PerditeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S184Perdite_RHOrd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S184Perdite_RHOrdColumn), Me.dt760_199.S184Perdite_RHOrdColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S184Perdite_RHOrdColumn), value, Me.dt760_199.S184Perdite_RHOrdColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S184Perdite_RHOrd(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S184Perdite_RHOrdColumn), Me.dt760_199.S184Perdite_RHOrdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S251c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S251c1Column), Me.dt760_199.S251c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S251c1Column), value, Me.dt760_199.S251c1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S251c1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S251c1Column), Me.dt760_199.S251c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S251c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S251c2Column), Me.dt760_199.S251c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S251c2Column), value, Me.dt760_199.S251c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S251c2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S251c2Column), Me.dt760_199.S251c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S251c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S251c3Column), Me.dt760_199.S251c3Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S251c3Column), value, Me.dt760_199.S251c3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S251c3(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S251c3Column), Me.dt760_199.S251c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S251c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S251c4Column), Me.dt760_199.S251c4Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S251c4Column), value, Me.dt760_199.S251c4Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S251c4(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S251c4Column), Me.dt760_199.S251c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S251c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S251c5Column), Me.dt760_199.S251c5Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S251c5Column), value, Me.dt760_199.S251c5Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S251c5(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S251c5Column), Me.dt760_199.S251c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S252c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S252c1Column), Me.dt760_199.S252c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S252c1Column), value, Me.dt760_199.S252c1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S252c1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S252c1Column), Me.dt760_199.S252c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S252c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S252c2Column), Me.dt760_199.S252c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S252c2Column), value, Me.dt760_199.S252c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S252c2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S252c2Column), Me.dt760_199.S252c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S253c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S253c1Column), Me.dt760_199.S253c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S253c1Column), value, Me.dt760_199.S253c1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S253c1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S253c1Column), Me.dt760_199.S253c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S253c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S253c2Column), Me.dt760_199.S253c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S253c2Column), value, Me.dt760_199.S253c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S253c2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S253c2Column), Me.dt760_199.S253c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S253c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S253c3Column), Me.dt760_199.S253c3Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S253c3Column), value, Me.dt760_199.S253c3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S253c3(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S253c3Column), Me.dt760_199.S253c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Filler09() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.Filler09Column), Me.dt760_199.Filler09Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.Filler09Column), value, Me.dt760_199.Filler09Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Filler09(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.Filler09Column), Me.dt760_199.Filler09Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S254c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S254c1Column), Me.dt760_199.S254c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S254c1Column), value, Me.dt760_199.S254c1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S254c1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S254c1Column), Me.dt760_199.S254c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S254c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S254c2Column), Me.dt760_199.S254c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S254c2Column), value, Me.dt760_199.S254c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S254c2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S254c2Column), Me.dt760_199.S254c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S261c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S261c1Column), Me.dt760_199.S261c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S261c1Column), value, Me.dt760_199.S261c1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S261c1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S261c1Column), Me.dt760_199.S261c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S261c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S261c2Column), Me.dt760_199.S261c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S261c2Column), value, Me.dt760_199.S261c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S261c2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S261c2Column), Me.dt760_199.S261c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S262c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S262c1Column), Me.dt760_199.S262c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S262c1Column), value, Me.dt760_199.S262c1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S262c1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S262c1Column), Me.dt760_199.S262c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S262c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S262c2Column), Me.dt760_199.S262c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                Me.SetField(Me(Me.dt760_199.S262c2Column), value, Me.dt760_199.S262c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S262c2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S262c2Column), Me.dt760_199.S262c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S268_TipoEntitaA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S268_TipoEntitaAColumn), Me.dt760_199.S268_TipoEntitaAColumn.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dt760_199.S268_TipoEntitaAColumn), value, Me.dt760_199.S268_TipoEntitaAColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
