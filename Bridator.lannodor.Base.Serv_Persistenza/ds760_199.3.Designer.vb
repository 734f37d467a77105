Option Strict Off
Option Explicit On

Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

Partial Public Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_199 As _760_199DataTable


        Public ReadOnly Property S25_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25_c2Column), dt760_199.S25_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S25_c3() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25_c3Column), dt760_199.S25_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S25_c3Column), value, dt760_199.S25_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S25_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25_c3Column), dt760_199.S25_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S25_c4() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25_c4Column), dt760_199.S25_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S25_c4Column), value, dt760_199.S25_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S25_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25_c4Column), dt760_199.S25_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S25A_c3() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25A_c3Column), dt760_199.S25A_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S25A_c3Column), value, dt760_199.S25A_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S25A_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25A_c3Column), dt760_199.S25A_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S25A_c4() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25A_c4Column), dt760_199.S25A_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S25A_c4Column), value, dt760_199.S25A_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S25A_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25A_c4Column), dt760_199.S25A_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S25B_c3() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25B_c3Column), dt760_199.S25B_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S25B_c3Column), value, dt760_199.S25B_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S25B_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25B_c3Column), dt760_199.S25B_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S25B_c4() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25B_c4Column), dt760_199.S25B_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S25B_c4Column), value, dt760_199.S25B_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S25B_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25B_c4Column), dt760_199.S25B_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S25C_c3() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25C_c3Column), dt760_199.S25C_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S25C_c3Column), value, dt760_199.S25C_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S25C_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25C_c3Column), dt760_199.S25C_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S25C_c4() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25C_c4Column), dt760_199.S25C_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S25C_c4Column), value, dt760_199.S25C_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S25C_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25C_c4Column), dt760_199.S25C_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S25D_c3() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25D_c3Column), dt760_199.S25D_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S25D_c3Column), value, dt760_199.S25D_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S25D_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25D_c3Column), dt760_199.S25D_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S25D_c4() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25D_c4Column), dt760_199.S25D_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S25D_c4Column), value, dt760_199.S25D_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S25D_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25D_c4Column), dt760_199.S25D_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S25E_c3() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25E_c3Column), dt760_199.S25E_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S25E_c3Column), value, dt760_199.S25E_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S25E_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25E_c3Column), dt760_199.S25E_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S25E_c4() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25E_c4Column), dt760_199.S25E_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S25E_c4Column), value, dt760_199.S25E_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S25E_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S25E_c4Column), dt760_199.S25E_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IAS_PerNatura() As String
            Get
                Return GetFieldString(Me.Item(dt760_199.IAS_PerNaturaColumn), dt760_199.IAS_PerNaturaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me.Item(dt760_199.IAS_PerNaturaColumn), value, dt760_199.IAS_PerNaturaColumn.ColumnName)
            End Set
        End Property

        Public Property S26_c1() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S26_c1Column), dt760_199.S26_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S26_c1Column), value, dt760_199.S26_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S26_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S26_c1Column), dt760_199.S26_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S27_c1() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S27_c1Column), dt760_199.S27_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S27_c1Column), value, dt760_199.S27_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S27_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S27_c1Column), dt760_199.S27_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S28_c1() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S28_c1Column), dt760_199.S28_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S28_c1Column), value, dt760_199.S28_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S28_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S28_c1Column), dt760_199.S28_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S29_c1() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S29_c1Column), dt760_199.S29_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S29_c1Column), value, dt760_199.S29_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S29_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S29_c1Column), dt760_199.S29_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S30_c1() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S30_c1Column), dt760_199.S30_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S30_c1Column), value, dt760_199.S30_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S30_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S30_c1Column), dt760_199.S30_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S31_c1() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S31_c1Column), dt760_199.S31_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S31_c1Column), value, dt760_199.S31_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S31_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S31_c1Column), dt760_199.S31_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S32_c1() As Long
            Get
                Return GetFieldlong(Me.Item(dt760_199.S32_c1Column), dt760_199.S32_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me.Item(dt760_199.S32_c1Column), value, dt760_199.S32_c1Column.ColumnName)
            End Set
        End Property

    End Class

End Class
