Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_184
    Inherits DataSetBase

#Region "Class _760_184Row."

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_184Row
        Inherits DataRowBase

#Region "Properties."

        Public Property Z1_EveEcc() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_184.Z1_EveEccColumn), Me.dt760_184.Z1_EveEccColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(Me.dt760_184.Z1_EveEccColumn), value, Me.dt760_184.Z1_EveEccColumn.ColumnName)
            End Set
        End Property

        Public Property Z2_Somme() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z2_SommeColumn), Me.dt760_184.Z2_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z2_SommeColumn), value, Me.dt760_184.Z2_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z2_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z2_SommeColumn), Me.dt760_184.Z2_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z2_Ali() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z2_AliColumn), Me.dt760_184.Z2_AliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z2_AliColumn), value, Me.dt760_184.Z2_AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z2_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z2_AliColumn), Me.dt760_184.Z2_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z2_Riten() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z2_RitenColumn), Me.dt760_184.Z2_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z2_RitenColumn), value, Me.dt760_184.Z2_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z2_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z2_RitenColumn), Me.dt760_184.Z2_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z3_Somme() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z3_SommeColumn), Me.dt760_184.Z3_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z3_SommeColumn), value, Me.dt760_184.Z3_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z3_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z3_SommeColumn), Me.dt760_184.Z3_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z3_Ali() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z3_AliColumn), Me.dt760_184.Z3_AliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z3_AliColumn), value, Me.dt760_184.Z3_AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z3_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z3_AliColumn), Me.dt760_184.Z3_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z3_Riten() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z3_RitenColumn), Me.dt760_184.Z3_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z3_RitenColumn), value, Me.dt760_184.Z3_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z3_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z3_RitenColumn), Me.dt760_184.Z3_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z4_Somme() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z4_SommeColumn), Me.dt760_184.Z4_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z4_SommeColumn), value, Me.dt760_184.Z4_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z4_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z4_SommeColumn), Me.dt760_184.Z4_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z4_Ali() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z4_AliColumn), Me.dt760_184.Z4_AliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z4_AliColumn), value, Me.dt760_184.Z4_AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z4_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z4_AliColumn), Me.dt760_184.Z4_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z4_Riten() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z4_RitenColumn), Me.dt760_184.Z4_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z4_RitenColumn), value, Me.dt760_184.Z4_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z4_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z4_RitenColumn), Me.dt760_184.Z4_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z5_Somme() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z5_SommeColumn), Me.dt760_184.Z5_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z5_SommeColumn), value, Me.dt760_184.Z5_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z5_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z5_SommeColumn), Me.dt760_184.Z5_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z5_Ali() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z5_AliColumn), Me.dt760_184.Z5_AliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z5_AliColumn), value, Me.dt760_184.Z5_AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z5_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z5_AliColumn), Me.dt760_184.Z5_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z5_Riten() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z5_RitenColumn), Me.dt760_184.Z5_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z5_RitenColumn), value, Me.dt760_184.Z5_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z5_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z5_RitenColumn), Me.dt760_184.Z5_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z6_Somme() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z6_SommeColumn), Me.dt760_184.Z6_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z6_SommeColumn), value, Me.dt760_184.Z6_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z6_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z6_SommeColumn), Me.dt760_184.Z6_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z6_Ali() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z6_AliColumn), Me.dt760_184.Z6_AliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z6_AliColumn), value, Me.dt760_184.Z6_AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z6_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z6_AliColumn), Me.dt760_184.Z6_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z6_Riten() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z6_RitenColumn), Me.dt760_184.Z6_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z6_RitenColumn), value, Me.dt760_184.Z6_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z6_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z6_RitenColumn), Me.dt760_184.Z6_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z7_Somme() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z7_SommeColumn), Me.dt760_184.Z7_SommeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z7_SommeColumn), value, Me.dt760_184.Z7_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z7_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z7_SommeColumn), Me.dt760_184.Z7_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z7_Ali() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z7_AliColumn), Me.dt760_184.Z7_AliColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z7_AliColumn), value, Me.dt760_184.Z7_AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z7_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z7_AliColumn), Me.dt760_184.Z7_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z7_Riten() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z7_RitenColumn), Me.dt760_184.Z7_RitenColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_184.Z7_RitenColumn), value, Me.dt760_184.Z7_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z7_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_184.Z7_RitenColumn), Me.dt760_184.Z7_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class

#End Region

End Class
