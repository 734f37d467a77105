Option Strict Off
Option Explicit On

Partial Public Class ds760_168
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_168Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property Tot_S1_CodM4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodM4Column), Me.dt760_168.Tot_S1_CodM4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodM4Column), value, Me.dt760_168.Tot_S1_CodM4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodM4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodM4Column), Me.dt760_168.Tot_S1_CodM4Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Tot_S1_CodM5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodM5Column), Me.dt760_168.Tot_S1_CodM5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodM5Column), value, Me.dt760_168.Tot_S1_CodM5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodM5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodM5Column), Me.dt760_168.Tot_S1_CodM5Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Tot_S1_CodM8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodM8Column), Me.dt760_168.Tot_S1_CodM8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodM8Column), value, Me.dt760_168.Tot_S1_CodM8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodM8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodM8Column), Me.dt760_168.Tot_S1_CodM8Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Tot_S1_CodM9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodM9Column), Me.dt760_168.Tot_S1_CodM9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodM9Column), value, Me.dt760_168.Tot_S1_CodM9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodM9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodM9Column), Me.dt760_168.Tot_S1_CodM9Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Tot_S1_CodN1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodN1Column), Me.dt760_168.Tot_S1_CodN1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodN1Column), value, Me.dt760_168.Tot_S1_CodN1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodN1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodN1Column), Me.dt760_168.Tot_S1_CodN1Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Tot_S1_CodN2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodN2Column), Me.dt760_168.Tot_S1_CodN2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodN2Column), value, Me.dt760_168.Tot_S1_CodN2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodN2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodN2Column), Me.dt760_168.Tot_S1_CodN2Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Tot_S1_CodN3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodN3Column), Me.dt760_168.Tot_S1_CodN3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodN3Column), value, Me.dt760_168.Tot_S1_CodN3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodN3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodN3Column), Me.dt760_168.Tot_S1_CodN3Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Tot_S1_CodN4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodN4Column), Me.dt760_168.Tot_S1_CodN4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodN4Column), value, Me.dt760_168.Tot_S1_CodN4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodN4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodN4Column), Me.dt760_168.Tot_S1_CodN4Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Tot_S1_CodN5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodN5Column), Me.dt760_168.Tot_S1_CodN5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodN5Column), value, Me.dt760_168.Tot_S1_CodN5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodN5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodN5Column), Me.dt760_168.Tot_S1_CodN5Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Tot_S1_CodN6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodN6Column), Me.dt760_168.Tot_S1_CodN6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_168.Tot_S1_CodN6Column), value, Me.dt760_168.Tot_S1_CodN6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Tot_S1_CodN6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_168.Tot_S1_CodN6Column), Me.dt760_168.Tot_S1_CodN6Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_168.Sys_NumArcColumn), Me.dt760_168.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_168.Sys_NumArcColumn), value, Me.dt760_168.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_168.Sys_IdentityColumn), Me.dt760_168.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt760_168.Sys_IdentityColumn), value, Me.dt760_168.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_168.Sys_NumDicColumn), Me.dt760_168.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt760_168.Sys_NumDicColumn), value, Me.dt760_168.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
