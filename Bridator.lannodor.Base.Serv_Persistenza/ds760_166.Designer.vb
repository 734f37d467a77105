Option Strict Off
Option Explicit On

Partial Public Class ds760_166
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_166Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_166 As _760_166DataTable

        Public ReadOnly Property S_NR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_NRColumn), Me.dt760_166.S_NRColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_NX() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_NXColumn), Me.dt760_166.S_NXColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_NXColumn), value, Me.dt760_166.S_NXColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_NX(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_NXColumn), Me.dt760_166.S_NXColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_NI() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_NIColumn), Me.dt760_166.S_NIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_NIColumn), value, Me.dt760_166.S_NIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_NI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_NIColumn), Me.dt760_166.S_NIColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_MF() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_MFColumn), Me.dt760_166.S_MFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_MFColumn), value, Me.dt760_166.S_MFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_MF(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_MFColumn), Me.dt760_166.S_MFColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_MR() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_MRColumn), Me.dt760_166.S_MRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_MRColumn), value, Me.dt760_166.S_MRColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_MR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_MRColumn), Me.dt760_166.S_MRColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_MX() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_MXColumn), Me.dt760_166.S_MXColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_MXColumn), value, Me.dt760_166.S_MXColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_MX(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_MXColumn), Me.dt760_166.S_MXColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_CN() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_CNColumn), Me.dt760_166.S_CNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_CNColumn), value, Me.dt760_166.S_CNColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_CN(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_CNColumn), Me.dt760_166.S_CNColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_CS() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_CSColumn), Me.dt760_166.S_CSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_CSColumn), value, Me.dt760_166.S_CSColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_CS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_CSColumn), Me.dt760_166.S_CSColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_RA() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_RAColumn), Me.dt760_166.S_RAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_RAColumn), value, Me.dt760_166.S_RAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_RA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_RAColumn), Me.dt760_166.S_RAColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_RB() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_RBColumn), Me.dt760_166.S_RBColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_RBColumn), value, Me.dt760_166.S_RBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_RB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_RBColumn), Me.dt760_166.S_RBColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_RH() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_RHColumn), Me.dt760_166.S_RHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_RHColumn), value, Me.dt760_166.S_RHColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_RH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_RHColumn), Me.dt760_166.S_RHColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_RT() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_RTColumn), Me.dt760_166.S_RTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_RTColumn), value, Me.dt760_166.S_RTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_RT(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_RTColumn), Me.dt760_166.S_RTColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_RL() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_RLColumn), Me.dt760_166.S_RLColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_RLColumn), value, Me.dt760_166.S_RLColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_RL(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_RLColumn), Me.dt760_166.S_RLColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_NE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_NEColumn), Me.dt760_166.S_NEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_NEColumn), value, Me.dt760_166.S_NEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_NE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_NEColumn), Me.dt760_166.S_NEColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_ME() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_MEColumn), Me.dt760_166.S_MEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_MEColumn), value, Me.dt760_166.S_MEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_ME(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_MEColumn), Me.dt760_166.S_MEColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_CC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_CCColumn), Me.dt760_166.S_CCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_CCColumn), value, Me.dt760_166.S_CCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_CC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_CCColumn), Me.dt760_166.S_CCColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_CK() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_CKColumn), Me.dt760_166.S_CKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_CKColumn), value, Me.dt760_166.S_CKColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_CK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_CKColumn), Me.dt760_166.S_CKColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_NC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_NCColumn), Me.dt760_166.S_NCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_NCColumn), value, Me.dt760_166.S_NCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_NC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_NCColumn), Me.dt760_166.S_NCColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_MC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_MCColumn), Me.dt760_166.S_MCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_MCColumn), value, Me.dt760_166.S_MCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_MC(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_MCColumn), Me.dt760_166.S_MCColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_DI() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_DIColumn), Me.dt760_166.S_DIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_166.S_DIColumn), value, Me.dt760_166.S_DIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S_DI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_166.S_DIColumn), Me.dt760_166.S_DIColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
