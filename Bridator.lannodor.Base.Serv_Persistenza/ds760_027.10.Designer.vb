Option Strict Off
Option Explicit On

Partial Public Class ds760_027
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_027Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads ReadOnly Property S251c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c4Column), Me.dt760_027.S251c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S251c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c5Column), Me.dt760_027.S251c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S251c5Column), value, Me.dt760_027.S251c5Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S251c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c5Column), Me.dt760_027.S251c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S252c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S252c1Column), Me.dt760_027.S252c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S252c1Column), value, Me.dt760_027.S252c1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S252c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S252c1Column), Me.dt760_027.S252c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S252c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S252c2Column), Me.dt760_027.S252c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S252c2Column), value, Me.dt760_027.S252c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S252c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S252c2Column), Me.dt760_027.S252c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S253c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S253c1Column), Me.dt760_027.S253c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S253c1Column), value, Me.dt760_027.S253c1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S253c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S253c1Column), Me.dt760_027.S253c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S253c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S253c2Column), Me.dt760_027.S253c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S253c2Column), value, Me.dt760_027.S253c2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S253c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S253c2Column), Me.dt760_027.S253c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S253c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S253c3Column), Me.dt760_027.S253c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S253c3Column), value, Me.dt760_027.S253c3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S253c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S253c3Column), Me.dt760_027.S253c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S291PerPrec3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S291PerPrec3Column), Me.dt760_027.S291PerPrec3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S291PerPrec3Column), value, Me.dt760_027.S291PerPrec3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S291PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S291PerPrec3Column), Me.dt760_027.S291PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S291PerPrec2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S291PerPrec2Column), Me.dt760_027.S291PerPrec2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S291PerPrec2Column), value, Me.dt760_027.S291PerPrec2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S291PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S291PerPrec2Column), Me.dt760_027.S291PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S291PerPrec1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S291PerPrec1Column), Me.dt760_027.S291PerPrec1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S291PerPrec1Column), value, Me.dt760_027.S291PerPrec1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S291PerPrec1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S291PerPrec1Column), Me.dt760_027.S291PerPrec1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S291PerPres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S291PerPresColumn), Me.dt760_027.S291PerPresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S291PerPresColumn), value, Me.dt760_027.S291PerPresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S291PerPres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S291PerPresColumn), Me.dt760_027.S291PerPresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S293PerPrec3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S293PerPrec3Column), Me.dt760_027.S293PerPrec3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S293PerPrec3Column), value, Me.dt760_027.S293PerPrec3Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S293PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S293PerPrec3Column), Me.dt760_027.S293PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S293PerPrec2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S293PerPrec2Column), Me.dt760_027.S293PerPrec2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S293PerPrec2Column), value, Me.dt760_027.S293PerPrec2Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S293PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S293PerPrec2Column), Me.dt760_027.S293PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S293PerPrec1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S293PerPrec1Column), Me.dt760_027.S293PerPrec1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S293PerPrec1Column), value, Me.dt760_027.S293PerPrec1Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S293PerPrec1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S293PerPrec1Column), Me.dt760_027.S293PerPrec1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S293PerPres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S293PerPresColumn), Me.dt760_027.S293PerPresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S293PerPresColumn), value, Me.dt760_027.S293PerPresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S293PerPres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S293PerPresColumn), Me.dt760_027.S293PerPresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S84_DaPN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S84_DaPNColumn), Me.dt760_027.S84_DaPNColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S84_DaPNColumn), value, Me.dt760_027.S84_DaPNColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S84_DaPN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S84_DaPNColumn), Me.dt760_027.S84_DaPNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S166_DaPN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S166_DaPNColumn), Me.dt760_027.S166_DaPNColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S166_DaPNColumn), value, Me.dt760_027.S166_DaPNColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property S166_DaPN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S166_DaPNColumn), Me.dt760_027.S166_DaPNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property S430Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_027.S430FlagColumn), Me.dt760_027.S430FlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S430FlagColumn), value, Me.dt760_027.S430FlagColumn.ColumnName)
            End Set
        End Property

        Public Property S430() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_027.S430Column), Me.dt760_027.S430Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S430Column), value, Me.dt760_027.S430Column.ColumnName)
            End Set
        End Property

        Public Overloads Property N6Rid_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N6Rid_IresColumn), Me.dt760_027.N6Rid_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N6Rid_IresColumn), value, Me.dt760_027.N6Rid_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N6Rid_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N6Rid_IresColumn), Me.dt760_027.N6Rid_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property N7Rid_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N7Rid_IresColumn), Me.dt760_027.N7Rid_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N7Rid_IresColumn), value, Me.dt760_027.N7Rid_IresColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
