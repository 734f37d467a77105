Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    Partial Public Class _BIL_008Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dtBIL_008 As _BIL_008DataTable

        Public Property C171() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C171Column), Me.dtBIL_008.C171Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.C171Column), value, Me.dtBIL_008.C171Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C171(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C171Column), Me.dtBIL_008.C171Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C172() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C172Column), Me.dtBIL_008.C172Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.C172Column), value, Me.dtBIL_008.C172Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C172(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C172Column), Me.dtBIL_008.C172Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C173() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C173Column), Me.dtBIL_008.C173Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.C173Column), value, Me.dtBIL_008.C173Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C173(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C173Column), Me.dtBIL_008.C173Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C174() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C174Column), Me.dtBIL_008.C174Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.C174Column), value, Me.dtBIL_008.C174Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C174(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C174Column), Me.dtBIL_008.C174Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C175() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C175Column), Me.dtBIL_008.C175Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.C175Column), value, Me.dtBIL_008.C175Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C175(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C175Column), Me.dtBIL_008.C175Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C17() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C17Column), Me.dtBIL_008.C17Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.C17Column), value, Me.dtBIL_008.C17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C17Column), Me.dtBIL_008.C17Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C17Bis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C17BisColumn), Me.dtBIL_008.C17BisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.C17BisColumn), value, Me.dtBIL_008.C17BisColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C17Bis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C17BisColumn), Me.dtBIL_008.C17BisColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C17BisUtili() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C17BisUtiliColumn), Me.dtBIL_008.C17BisUtiliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.C17BisUtiliColumn), value, Me.dtBIL_008.C17BisUtiliColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C17BisUtili(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C17BisUtiliColumn), Me.dtBIL_008.C17BisUtiliColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C17BisPerdite() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C17BisPerditeColumn), Me.dtBIL_008.C17BisPerditeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.C17BisPerditeColumn), value, Me.dtBIL_008.C17BisPerditeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C17BisPerdite(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.C17BisPerditeColumn), Me.dtBIL_008.C17BisPerditeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.CColumn), Me.dtBIL_008.CColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.CColumn), value, Me.dtBIL_008.CColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.CColumn), Me.dtBIL_008.CColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D18a() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.D18aColumn), Me.dtBIL_008.D18aColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.D18aColumn), value, Me.dtBIL_008.D18aColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D18a(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.D18aColumn), Me.dtBIL_008.D18aColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D18b() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.D18bColumn), Me.dtBIL_008.D18bColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.D18bColumn), value, Me.dtBIL_008.D18bColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D18b(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.D18bColumn), Me.dtBIL_008.D18bColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D18c() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.D18cColumn), Me.dtBIL_008.D18cColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.D18cColumn), value, Me.dtBIL_008.D18cColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D18c(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.D18cColumn), Me.dtBIL_008.D18cColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D18d() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.D18dColumn), Me.dtBIL_008.D18dColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.D18dColumn), value, Me.dtBIL_008.D18dColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D18d(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.D18dColumn), Me.dtBIL_008.D18dColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D18() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.D18Column), Me.dtBIL_008.D18Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.D18Column), value, Me.dtBIL_008.D18Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D18(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.D18Column), Me.dtBIL_008.D18Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D19a() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.D19aColumn), Me.dtBIL_008.D19aColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.D19aColumn), value, Me.dtBIL_008.D19aColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D19a(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.D19aColumn), Me.dtBIL_008.D19aColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D19b() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.D19bColumn), Me.dtBIL_008.D19bColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.D19bColumn), value, Me.dtBIL_008.D19bColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property D19b(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.D19bColumn), Me.dtBIL_008.D19bColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property D19c() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.D19cColumn), Me.dtBIL_008.D19cColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_008.D19cColumn), value, Me.dtBIL_008.D19cColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
