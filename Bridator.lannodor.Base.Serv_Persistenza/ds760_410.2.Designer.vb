Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_410
    Inherits DataSetBase

    Partial Public Class _760_410Row
        Inherits DataRowBase

        Public Property O11RevAt() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O11RevAtColumn), dt760_410.O11RevAtColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O11RevAtColumn), Value, dt760_410.O11RevAtColumn.ColumnName)
            End Set
        End Property

        Public Property O11RevFi() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O11RevFiColumn), dt760_410.O11RevFiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O11RevFiColumn), Value, dt760_410.O11RevFiColumn.ColumnName)
            End Set
        End Property

        Public Property O11RevSe() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O11RevSeColumn), dt760_410.O11RevSeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O11RevSeColumn), Value, dt760_410.O11RevSeColumn.ColumnName)
            End Set
        End Property

        Public Property O11RevCY() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O11RevCYColumn), dt760_410.O11RevCYColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O11RevCYColumn), Value, dt760_410.O11RevCYColumn.ColumnName)
            End Set
        End Property

        Public Property O11RevEE() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O11RevEEColumn), dt760_410.O11RevEEColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O11RevEEColumn), Value, dt760_410.O11RevEEColumn.ColumnName)
            End Set
        End Property

        Public Property O11RevLV() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O11RevLVColumn), dt760_410.O11RevLVColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O11RevLVColumn), Value, dt760_410.O11RevLVColumn.ColumnName)
            End Set
        End Property

        Public Property O11RevLT() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O11RevLTColumn), dt760_410.O11RevLTColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O11RevLTColumn), Value, dt760_410.O11RevLTColumn.ColumnName)
            End Set
        End Property

        Public Property O11RevMT() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O11RevMTColumn), dt760_410.O11RevMTColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O11RevMTColumn), Value, dt760_410.O11RevMTColumn.ColumnName)
            End Set
        End Property

        Public Property O11RevPL() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O11RevPLColumn), dt760_410.O11RevPLColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O11RevPLColumn), Value, dt760_410.O11RevPLColumn.ColumnName)
            End Set
        End Property

        Public Property O11RevCZ() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O11RevCZColumn), dt760_410.O11RevCZColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O11RevCZColumn), Value, dt760_410.O11RevCZColumn.ColumnName)
            End Set
        End Property

        Public Property O11RevSK() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O11RevSKColumn), dt760_410.O11RevSKColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O11RevSKColumn), Value, dt760_410.O11RevSKColumn.ColumnName)
            End Set
        End Property

        Public Property O11RevSI() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O11RevSIColumn), dt760_410.O11RevSIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O11RevSIColumn), Value, dt760_410.O11RevSIColumn.ColumnName)
            End Set
        End Property

        Public Property O11RevHU() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O11RevHUColumn), dt760_410.O11RevHUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O11RevHUColumn), Value, dt760_410.O11RevHUColumn.ColumnName)
            End Set
        End Property

        Public Property O11RevBG() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O11RevBGColumn), dt760_410.O11RevBGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O11RevBGColumn), Value, dt760_410.O11RevBGColumn.ColumnName)
            End Set
        End Property

        Public Property O11RevRO() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O11RevROColumn), dt760_410.O11RevROColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O11RevROColumn), Value, dt760_410.O11RevROColumn.ColumnName)
            End Set
        End Property

        Public Property O11RevHR() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O11RevHRColumn), dt760_410.O11RevHRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O11RevHRColumn), Value, dt760_410.O11RevHRColumn.ColumnName)
            End Set
        End Property

        Public Property O12Opz1() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O12Opz1Column), dt760_410.O12Opz1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O12Opz1Column), Value, dt760_410.O12Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O12Rev2() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O12Rev2Column), dt760_410.O12Rev2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O12Rev2Column), Value, dt760_410.O12Rev2Column.ColumnName)
            End Set
        End Property

        Public Property O13Opz1() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O13Opz1Column), dt760_410.O13Opz1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O13Opz1Column), Value, dt760_410.O13Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O13Opz2() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O13Opz2Column), dt760_410.O13Opz2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O13Opz2Column), Value, dt760_410.O13Opz2Column.ColumnName)
            End Set
        End Property

        Public Property O13Rev3() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O13Rev3Column), dt760_410.O13Rev3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O13Rev3Column), Value, dt760_410.O13Rev3Column.ColumnName)
            End Set
        End Property

        Public Property O13Opz4() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O13Opz4Column), dt760_410.O13Opz4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O13Opz4Column), Value, dt760_410.O13Opz4Column.ColumnName)
            End Set
        End Property

        Public Property O14Opz1() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O14Opz1Column), dt760_410.O14Opz1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O14Opz1Column), Value, dt760_410.O14Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O14Rev2() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O14Rev2Column), dt760_410.O14Rev2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O14Rev2Column), Value, dt760_410.O14Rev2Column.ColumnName)
            End Set
        End Property

        Public Property O15Opz1() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O15Opz1Column), dt760_410.O15Opz1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O15Opz1Column), Value, dt760_410.O15Opz1Column.ColumnName)
            End Set
        End Property

        Public Property O15Rev2() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O15Rev2Column), dt760_410.O15Rev2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O15Rev2Column), Value, dt760_410.O15Rev2Column.ColumnName)
            End Set
        End Property

        Public Property O16OpzBe() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O16OpzBeColumn), dt760_410.O16OpzBeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O16OpzBeColumn), Value, dt760_410.O16OpzBeColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzDe() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O16OpzDeColumn), dt760_410.O16OpzDeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O16OpzDeColumn), Value, dt760_410.O16OpzDeColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzDk() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O16OpzDkColumn), dt760_410.O16OpzDkColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O16OpzDkColumn), Value, dt760_410.O16OpzDkColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzEl() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O16OpzElColumn), dt760_410.O16OpzElColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O16OpzElColumn), Value, dt760_410.O16OpzElColumn.ColumnName)
            End Set
        End Property

        Public Property O16OpzEs() As String
            Get
                Return Me.GetFieldString(Me(dt760_410.O16OpzEsColumn), dt760_410.O16OpzEsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_410.O16OpzEsColumn), Value, dt760_410.O16OpzEsColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
