Option Strict Off
Option Explicit On


Partial Public Class ds760_015
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_015Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property C_21_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_21_22Column), Me.dt760_015.C_21_22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_21_23() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_21_23Column), Me.dt760_015.C_21_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_21_23Column), value, Me.dt760_015.C_21_23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_21_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_21_23Column), Me.dt760_015.C_21_23Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_21_24() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_21_24Column), Me.dt760_015.C_21_24Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_21_24Column), value, Me.dt760_015.C_21_24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_21_24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_21_24Column), Me.dt760_015.C_21_24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_21_25() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_21_25Column), Me.dt760_015.C_21_25Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_21_25Column), value, Me.dt760_015.C_21_25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_21_25(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_21_25Column), Me.dt760_015.C_21_25Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_22_22() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_22_22Column), Me.dt760_015.C_22_22Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_22_22Column), value, Me.dt760_015.C_22_22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_22_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_22_22Column), Me.dt760_015.C_22_22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_22_23() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_22_23Column), Me.dt760_015.C_22_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_22_23Column), value, Me.dt760_015.C_22_23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_22_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_22_23Column), Me.dt760_015.C_22_23Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_22_24() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_22_24Column), Me.dt760_015.C_22_24Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_22_24Column), value, Me.dt760_015.C_22_24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_22_24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_22_24Column), Me.dt760_015.C_22_24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_22_25() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_22_25Column), Me.dt760_015.C_22_25Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_22_25Column), value, Me.dt760_015.C_22_25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_22_25(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_22_25Column), Me.dt760_015.C_22_25Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_22_26() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_22_26Column), Me.dt760_015.C_22_26Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_22_26Column), value, Me.dt760_015.C_22_26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_22_26(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_22_26Column), Me.dt760_015.C_22_26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_23_23() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_23_23Column), Me.dt760_015.C_23_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_23_23Column), value, Me.dt760_015.C_23_23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_23_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_23_23Column), Me.dt760_015.C_23_23Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_23_24() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_23_24Column), Me.dt760_015.C_23_24Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_23_24Column), value, Me.dt760_015.C_23_24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_23_24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_23_24Column), Me.dt760_015.C_23_24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_23_25() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_23_25Column), Me.dt760_015.C_23_25Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_23_25Column), value, Me.dt760_015.C_23_25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_23_25(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_23_25Column), Me.dt760_015.C_23_25Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_23_26() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_23_26Column), Me.dt760_015.C_23_26Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_23_26Column), value, Me.dt760_015.C_23_26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_23_26(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_23_26Column), Me.dt760_015.C_23_26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_23_27() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_23_27Column), Me.dt760_015.C_23_27Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_23_27Column), value, Me.dt760_015.C_23_27Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_23_27(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_23_27Column), Me.dt760_015.C_23_27Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Tot_22() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Tot_22Column), Me.dt760_015.C_Tot_22Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_Tot_22Column), value, Me.dt760_015.C_Tot_22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Tot_22(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Tot_22Column), Me.dt760_015.C_Tot_22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Tot_23() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Tot_23Column), Me.dt760_015.C_Tot_23Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_Tot_23Column), value, Me.dt760_015.C_Tot_23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Tot_23(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Tot_23Column), Me.dt760_015.C_Tot_23Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Tot_24() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Tot_24Column), Me.dt760_015.C_Tot_24Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_Tot_24Column), value, Me.dt760_015.C_Tot_24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Tot_24(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Tot_24Column), Me.dt760_015.C_Tot_24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Tot_25() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Tot_25Column), Me.dt760_015.C_Tot_25Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_Tot_25Column), value, Me.dt760_015.C_Tot_25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Tot_25(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Tot_25Column), Me.dt760_015.C_Tot_25Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Tot_26() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Tot_26Column), Me.dt760_015.C_Tot_26Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_Tot_26Column), value, Me.dt760_015.C_Tot_26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Tot_26(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Tot_26Column), Me.dt760_015.C_Tot_26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_Tot_27() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Tot_27Column), Me.dt760_015.C_Tot_27Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_015.C_Tot_27Column), value, Me.dt760_015.C_Tot_27Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_Tot_27(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_015.C_Tot_27Column), Me.dt760_015.C_Tot_27Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
