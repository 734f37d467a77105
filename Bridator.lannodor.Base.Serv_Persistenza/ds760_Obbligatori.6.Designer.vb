Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property PerdDaRC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRCColumn), Me.dt760_005.PerdDaRCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.PerdDaRCColumn), Value, Me.dt760_005.PerdDaRCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdDaRC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRCColumn), Me.dt760_005.PerdDaRCColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerdDaRH() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRHColumn), Me.dt760_005.PerdDaRHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.PerdDaRHColumn), Value, Me.dt760_005.PerdDaRHColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdDaRH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRHColumn), Me.dt760_005.PerdDaRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerdDaRD() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRDColumn), Me.dt760_005.PerdDaRDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.PerdDaRDColumn), Value, Me.dt760_005.PerdDaRDColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdDaRD(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRDColumn), Me.dt760_005.PerdDaRDColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerdDaRG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRGColumn), Me.dt760_005.PerdDaRGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.PerdDaRGColumn), Value, Me.dt760_005.PerdDaRGColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdDaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRGColumn), Me.dt760_005.PerdDaRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerdZFU_S184c6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdZFU_S184c6Column), Me.dt760_005.PerdZFU_S184c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.PerdZFU_S184c6Column), Value, Me.dt760_005.PerdZFU_S184c6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdZFU_S184c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdZFU_S184c6Column), Me.dt760_005.PerdZFU_S184c6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerdZFU_S184c7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdZFU_S184c7Column), Me.dt760_005.PerdZFU_S184c7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.PerdZFU_S184c7Column), Value, Me.dt760_005.PerdZFU_S184c7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdZFU_S184c7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdZFU_S184c7Column), Me.dt760_005.PerdZFU_S184c7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PerdZFU_S184c8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdZFU_S184c8Column), Me.dt760_005.PerdZFU_S184c8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.PerdZFU_S184c8Column), Value, Me.dt760_005.PerdZFU_S184c8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdZFU_S184c8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdZFU_S184c8Column), Me.dt760_005.PerdZFU_S184c8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F_1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_1Column), Me.dt760_005.F_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.F_1Column), Value, Me.dt760_005.F_1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_1Column), Me.dt760_005.F_1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F_3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_3Column), Me.dt760_005.F_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.F_3Column), Value, Me.dt760_005.F_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_3Column), Me.dt760_005.F_3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F_4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_4Column), Me.dt760_005.F_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.F_4Column), Value, Me.dt760_005.F_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_4Column), Me.dt760_005.F_4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_5Column), Me.dt760_005.F_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.F_5Column), Value, Me.dt760_005.F_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_5Column), Me.dt760_005.F_5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G_1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_1Column), Me.dt760_005.G_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.G_1Column), Value, Me.dt760_005.G_1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_1Column), Me.dt760_005.G_1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G_3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_3Column), Me.dt760_005.G_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.G_3Column), Value, Me.dt760_005.G_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_3Column), Me.dt760_005.G_3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G_4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_4Column), Me.dt760_005.G_4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.G_4Column), Value, Me.dt760_005.G_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_4Column), Me.dt760_005.G_4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_5Column), Me.dt760_005.G_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.G_5Column), Value, Me.dt760_005.G_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_5Column), Me.dt760_005.G_5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property H_1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1Column), Me.dt760_005.H_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.H_1Column), Value, Me.dt760_005.H_1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property H_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1Column), Me.dt760_005.H_1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property H_2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_2Column), Me.dt760_005.H_2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.H_2Column), Value, Me.dt760_005.H_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property H_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_2Column), Me.dt760_005.H_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property H_3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_3Column), Me.dt760_005.H_3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.H_3Column), Value, Me.dt760_005.H_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property H_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_3Column), Me.dt760_005.H_3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property H_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_5Column), Me.dt760_005.H_5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.H_5Column), Value, Me.dt760_005.H_5Column.ColumnName)
            End Set
        End Property
    End Class
End Class
