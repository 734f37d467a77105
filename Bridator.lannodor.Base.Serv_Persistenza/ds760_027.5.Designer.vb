Partial Public Class ds760_027
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_027Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property N33c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N33c2Column), Me.dt760_027.N33c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N33c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N33c3Column), Me.dt760_027.N33c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_027.N33c3Column), Value, Me.dt760_027.N33c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N33c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N33c3Column), Me.dt760_027.N33c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N33c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N33c4Column), Me.dt760_027.N33c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_027.N33c4Column), Value, Me.dt760_027.N33c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N33c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N33c4Column), Me.dt760_027.N33c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N33c5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N33c5Column), Me.dt760_027.N33c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_027.N33c5Column), Value, Me.dt760_027.N33c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N33c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N33c5Column), Me.dt760_027.N33c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N33c6() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N33c6Column), Me.dt760_027.N33c6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_027.N33c6Column), Value, Me.dt760_027.N33c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N33c6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N33c6Column), Me.dt760_027.N33c6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N34DaRK() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N34DaRKColumn), Me.dt760_027.N34DaRKColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_027.N34DaRKColumn), Value, Me.dt760_027.N34DaRKColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N34DaRK(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N34DaRKColumn), Me.dt760_027.N34DaRKColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N34DaTR() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N34DaTRColumn), Me.dt760_027.N34DaTRColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_027.N34DaTRColumn), Value, Me.dt760_027.N34DaTRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N34DaTR(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N34DaTRColumn), Me.dt760_027.N34DaTRColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N34c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N34c1Column), Me.dt760_027.N34c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_027.N34c1Column), Value, Me.dt760_027.N34c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N34c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N34c1Column), Me.dt760_027.N34c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N34c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N34c2Column), Me.dt760_027.N34c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_027.N34c2Column), Value, Me.dt760_027.N34c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N34c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N34c2Column), Me.dt760_027.N34c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N34c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N34c3Column), Me.dt760_027.N34c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_027.N34c3Column), Value, Me.dt760_027.N34c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N34c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N34c3Column), Me.dt760_027.N34c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N35() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N35Column), Me.dt760_027.N35Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_027.N35Column), Value, Me.dt760_027.N35Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N35(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N35Column), Me.dt760_027.N35Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N36() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N36Column), Me.dt760_027.N36Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_027.N36Column), Value, Me.dt760_027.N36Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N36(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N36Column), Me.dt760_027.N36Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N37DaRQ() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N37DaRQColumn), Me.dt760_027.N37DaRQColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_027.N37DaRQColumn), Value, Me.dt760_027.N37DaRQColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N37DaRQ(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N37DaRQColumn), Me.dt760_027.N37DaRQColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N37() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N37Column), Me.dt760_027.N37Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_027.N37Column), Value, Me.dt760_027.N37Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N37(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N37Column), Me.dt760_027.N37Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N38() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N38Column), Me.dt760_027.N38Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_027.N38Column), Value, Me.dt760_027.N38Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N38(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N38Column), Me.dt760_027.N38Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSosQ() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.ImpSosQColumn), Me.dt760_027.ImpSosQColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_027.ImpSosQColumn), Value, Me.dt760_027.ImpSosQColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosQ(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.ImpSosQColumn), Me.dt760_027.ImpSosQColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreIrpegQ7() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.CreIrpegQ7Column), Me.dt760_027.CreIrpegQ7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_027.CreIrpegQ7Column), Value, Me.dt760_027.CreIrpegQ7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreIrpegQ7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.CreIrpegQ7Column), Me.dt760_027.CreIrpegQ7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Calc_S() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_027.Calc_SColumn), Me.dt760_027.Calc_SColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(Me.dt760_027.Calc_SColumn), Value, Me.dt760_027.Calc_SColumn.ColumnName)
            End Set
        End Property

        Public Property S84ACE() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_027.S84ACEColumn), Me.dt760_027.S84ACEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not ("0|1").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S84ACE della tabella 760_027", Value.ToString))
                    Exit Property
                End If
                MyBase.SetField(Of Short)(Me(Me.dt760_027.S84ACEColumn), Value, Me.dt760_027.S84ACEColumn.ColumnName)
            End Set
        End Property

        Public Property S84CalcEcc() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_027.S84CalcEccColumn), Me.dt760_027.S84CalcEccColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(Me.dt760_027.S84CalcEccColumn), Value, Me.dt760_027.S84CalcEccColumn.ColumnName)
            End Set
        End Property

        Public Property S84Ecc() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.S84EccColumn), Me.dt760_027.S84EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Of Long)(Me(Me.dt760_027.S84EccColumn), Value, Me.dt760_027.S84EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S84Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.S84EccColumn), Me.dt760_027.S84EccColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
