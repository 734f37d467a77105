Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_006Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property IpotecheD3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD3Column), Me.dtBIL_006.IpotecheD3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_006.IpotecheD3Column), value, Me.dtBIL_006.IpotecheD3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IpotecheD3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD3Column), Me.dtBIL_006.IpotecheD3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PegniD3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD3Column), Me.dtBIL_006.PegniD3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PegniD3Column), value, Me.dtBIL_006.PegniD3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PegniD3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD3Column), Me.dtBIL_006.PegniD3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PrivilegiD3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD3Column), Me.dtBIL_006.PrivilegiD3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PrivilegiD3Column), value, Me.dtBIL_006.PrivilegiD3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PrivilegiD3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD3Column), Me.dtBIL_006.PrivilegiD3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotGaraD3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD3Column), Me.dtBIL_006.TotGaraD3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_006.TotGaraD3Column), value, Me.dtBIL_006.TotGaraD3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotGaraD3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD3Column), Me.dtBIL_006.TotGaraD3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NoGaraD3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.NoGaraD3Column), Me.dtBIL_006.NoGaraD3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_006.NoGaraD3Column), value, Me.dtBIL_006.NoGaraD3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NoGaraD3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.NoGaraD3Column), Me.dtBIL_006.NoGaraD3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IpotecheD4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD4Column), Me.dtBIL_006.IpotecheD4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_006.IpotecheD4Column), value, Me.dtBIL_006.IpotecheD4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IpotecheD4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD4Column), Me.dtBIL_006.IpotecheD4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PegniD4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD4Column), Me.dtBIL_006.PegniD4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PegniD4Column), value, Me.dtBIL_006.PegniD4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PegniD4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD4Column), Me.dtBIL_006.PegniD4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PrivilegiD4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD4Column), Me.dtBIL_006.PrivilegiD4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PrivilegiD4Column), value, Me.dtBIL_006.PrivilegiD4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PrivilegiD4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD4Column), Me.dtBIL_006.PrivilegiD4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotGaraD4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD4Column), Me.dtBIL_006.TotGaraD4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_006.TotGaraD4Column), value, Me.dtBIL_006.TotGaraD4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotGaraD4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD4Column), Me.dtBIL_006.TotGaraD4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NoGaraD4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.NoGaraD4Column), Me.dtBIL_006.NoGaraD4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_006.NoGaraD4Column), value, Me.dtBIL_006.NoGaraD4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NoGaraD4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.NoGaraD4Column), Me.dtBIL_006.NoGaraD4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IpotecheD5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD5Column), Me.dtBIL_006.IpotecheD5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_006.IpotecheD5Column), value, Me.dtBIL_006.IpotecheD5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IpotecheD5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD5Column), Me.dtBIL_006.IpotecheD5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PegniD5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD5Column), Me.dtBIL_006.PegniD5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PegniD5Column), value, Me.dtBIL_006.PegniD5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PegniD5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD5Column), Me.dtBIL_006.PegniD5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PrivilegiD5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD5Column), Me.dtBIL_006.PrivilegiD5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PrivilegiD5Column), value, Me.dtBIL_006.PrivilegiD5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PrivilegiD5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PrivilegiD5Column), Me.dtBIL_006.PrivilegiD5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotGaraD5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD5Column), Me.dtBIL_006.TotGaraD5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_006.TotGaraD5Column), value, Me.dtBIL_006.TotGaraD5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotGaraD5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.TotGaraD5Column), Me.dtBIL_006.TotGaraD5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property NoGaraD5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.NoGaraD5Column), Me.dtBIL_006.NoGaraD5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_006.NoGaraD5Column), value, Me.dtBIL_006.NoGaraD5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NoGaraD5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.NoGaraD5Column), Me.dtBIL_006.NoGaraD5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IpotecheD6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD6Column), Me.dtBIL_006.IpotecheD6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_006.IpotecheD6Column), value, Me.dtBIL_006.IpotecheD6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IpotecheD6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.IpotecheD6Column), Me.dtBIL_006.IpotecheD6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property PegniD6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD6Column), Me.dtBIL_006.PegniD6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtBIL_006.PegniD6Column), value, Me.dtBIL_006.PegniD6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PegniD6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.PegniD6Column), Me.dtBIL_006.PegniD6Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
