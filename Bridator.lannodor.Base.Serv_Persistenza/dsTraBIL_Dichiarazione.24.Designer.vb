Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _BIL_008Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property TotDettA5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDettA5Column), Me.dtBIL_008.TotDettA5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.TotDettA5Column), value, Me.dtBIL_008.TotDettA5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotDettA5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDettA5Column), Me.dtBIL_008.TotDettA5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_TotDettA5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_TotDettA5Column), Me.dtBIL_008.Q_TotDettA5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.Q_TotDettA5Column), value, Me.dtBIL_008.Q_TotDettA5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_TotDettA5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_TotDettA5Column), Me.dtBIL_008.Q_TotDettA5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IncludiDettB6() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.IncludiDettB6Column), Me.dtBIL_008.IncludiDettB6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.IncludiDettB6Column), value, Me.dtBIL_008.IncludiDettB6Column.ColumnName)
            End Set
        End Property

        Public Property TotDettB6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDettB6Column), Me.dtBIL_008.TotDettB6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.TotDettB6Column), value, Me.dtBIL_008.TotDettB6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotDettB6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDettB6Column), Me.dtBIL_008.TotDettB6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_TotDettB6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_TotDettB6Column), Me.dtBIL_008.Q_TotDettB6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.Q_TotDettB6Column), value, Me.dtBIL_008.Q_TotDettB6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_TotDettB6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_TotDettB6Column), Me.dtBIL_008.Q_TotDettB6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IncludiDettB7() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.IncludiDettB7Column), Me.dtBIL_008.IncludiDettB7Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.IncludiDettB7Column), value, Me.dtBIL_008.IncludiDettB7Column.ColumnName)
            End Set
        End Property

        Public Property TotDettB7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDettB7Column), Me.dtBIL_008.TotDettB7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.TotDettB7Column), value, Me.dtBIL_008.TotDettB7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotDettB7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDettB7Column), Me.dtBIL_008.TotDettB7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_TotDettB7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_TotDettB7Column), Me.dtBIL_008.Q_TotDettB7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.Q_TotDettB7Column), value, Me.dtBIL_008.Q_TotDettB7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_TotDettB7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_TotDettB7Column), Me.dtBIL_008.Q_TotDettB7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IncludiDettB8() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.IncludiDettB8Column), Me.dtBIL_008.IncludiDettB8Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.IncludiDettB8Column), value, Me.dtBIL_008.IncludiDettB8Column.ColumnName)
            End Set
        End Property

        Public Property TotDettB8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDettB8Column), Me.dtBIL_008.TotDettB8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.TotDettB8Column), value, Me.dtBIL_008.TotDettB8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotDettB8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDettB8Column), Me.dtBIL_008.TotDettB8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_TotDettB8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_TotDettB8Column), Me.dtBIL_008.Q_TotDettB8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.Q_TotDettB8Column), value, Me.dtBIL_008.Q_TotDettB8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_TotDettB8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_TotDettB8Column), Me.dtBIL_008.Q_TotDettB8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IncludiDettB9() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.IncludiDettB9Column), Me.dtBIL_008.IncludiDettB9Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.IncludiDettB9Column), value, Me.dtBIL_008.IncludiDettB9Column.ColumnName)
            End Set
        End Property

        Public Property TotDettB9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDettB9Column), Me.dtBIL_008.TotDettB9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.TotDettB9Column), value, Me.dtBIL_008.TotDettB9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotDettB9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDettB9Column), Me.dtBIL_008.TotDettB9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_TotDettB9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_TotDettB9Column), Me.dtBIL_008.Q_TotDettB9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.Q_TotDettB9Column), value, Me.dtBIL_008.Q_TotDettB9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_TotDettB9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_TotDettB9Column), Me.dtBIL_008.Q_TotDettB9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IncludiDettB10() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.IncludiDettB10Column), Me.dtBIL_008.IncludiDettB10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.IncludiDettB10Column), value, Me.dtBIL_008.IncludiDettB10Column.ColumnName)
            End Set
        End Property

        Public Property TotDettB10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDettB10Column), Me.dtBIL_008.TotDettB10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.TotDettB10Column), value, Me.dtBIL_008.TotDettB10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotDettB10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDettB10Column), Me.dtBIL_008.TotDettB10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_TotDettB10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_TotDettB10Column), Me.dtBIL_008.Q_TotDettB10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.Q_TotDettB10Column), value, Me.dtBIL_008.Q_TotDettB10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_TotDettB10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_TotDettB10Column), Me.dtBIL_008.Q_TotDettB10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IncludiDettB14() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.IncludiDettB14Column), Me.dtBIL_008.IncludiDettB14Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.IncludiDettB14Column), value, Me.dtBIL_008.IncludiDettB14Column.ColumnName)
            End Set
        End Property

        Public Property TotDettB14() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDettB14Column), Me.dtBIL_008.TotDettB14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.TotDettB14Column), value, Me.dtBIL_008.TotDettB14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotDettB14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotDettB14Column), Me.dtBIL_008.TotDettB14Column.ColumnName, bolNegative)
            End Get
        End Property


    End Class


End Class
