Option Strict Off
Option Explicit On

Partial Public Class ds760_166
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_166Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property N5_E_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N5_E_DaColumn), Me.dt760_166.N5_E_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_E_A() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N5_E_AColumn), Me.dt760_166.N5_E_AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_166.N5_E_AColumn), value, Me.dt760_166.N5_E_AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_E_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N5_E_AColumn), Me.dt760_166.N5_E_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_E_Minimo() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N5_E_MinimoColumn), Me.dt760_166.N5_E_MinimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_166.N5_E_MinimoColumn), value, Me.dt760_166.N5_E_MinimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_E_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N5_E_MinimoColumn), Me.dt760_166.N5_E_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_E_Massimo() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N5_E_MassimoColumn), Me.dt760_166.N5_E_MassimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_166.N5_E_MassimoColumn), value, Me.dt760_166.N5_E_MassimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_E_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N5_E_MassimoColumn), Me.dt760_166.N5_E_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N5_E_Perc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N5_E_PercColumn), Me.dt760_166.N5_E_PercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_166.N5_E_PercColumn), value, Me.dt760_166.N5_E_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_E_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N5_E_PercColumn), Me.dt760_166.N5_E_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_E_Da() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N6_E_DaColumn), Me.dt760_166.N6_E_DaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_166.N6_E_DaColumn), value, Me.dt760_166.N6_E_DaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_E_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N6_E_DaColumn), Me.dt760_166.N6_E_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_E_A() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N6_E_AColumn), Me.dt760_166.N6_E_AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_166.N6_E_AColumn), value, Me.dt760_166.N6_E_AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_E_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N6_E_AColumn), Me.dt760_166.N6_E_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_E_Minimo() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N6_E_MinimoColumn), Me.dt760_166.N6_E_MinimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_166.N6_E_MinimoColumn), value, Me.dt760_166.N6_E_MinimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_E_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N6_E_MinimoColumn), Me.dt760_166.N6_E_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_E_Massimo() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N6_E_MassimoColumn), Me.dt760_166.N6_E_MassimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_166.N6_E_MassimoColumn), value, Me.dt760_166.N6_E_MassimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_E_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N6_E_MassimoColumn), Me.dt760_166.N6_E_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_E_Perc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N6_E_PercColumn), Me.dt760_166.N6_E_PercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_166.N6_E_PercColumn), value, Me.dt760_166.N6_E_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_E_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.N6_E_PercColumn), Me.dt760_166.N6_E_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpInvioDichCNM() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.ImpInvioDichCNMColumn), Me.dt760_166.ImpInvioDichCNMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_166.ImpInvioDichCNMColumn), value, Me.dt760_166.ImpInvioDichCNMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpInvioDichCNM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.ImpInvioDichCNMColumn), Me.dt760_166.ImpInvioDichCNMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpAddIresIAcc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.ImpAddIresIAccColumn), Me.dt760_166.ImpAddIresIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_166.ImpAddIresIAccColumn), value, Me.dt760_166.ImpAddIresIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpAddIresIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.ImpAddIresIAccColumn), Me.dt760_166.ImpAddIresIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpAddIresIIAcc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.ImpAddIresIIAccColumn), Me.dt760_166.ImpAddIresIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_166.ImpAddIresIIAccColumn), value, Me.dt760_166.ImpAddIresIIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpAddIresIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.ImpAddIresIIAccColumn), Me.dt760_166.ImpAddIresIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpIVAFEIAcc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.ImpIVAFEIAccColumn), Me.dt760_166.ImpIVAFEIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_166.ImpIVAFEIAccColumn), value, Me.dt760_166.ImpIVAFEIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpIVAFEIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.ImpIVAFEIAccColumn), Me.dt760_166.ImpIVAFEIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpIVAFEIIAcc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.ImpIVAFEIIAccColumn), Me.dt760_166.ImpIVAFEIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_166.ImpIVAFEIIAccColumn), value, Me.dt760_166.ImpIVAFEIIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpIVAFEIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.ImpIVAFEIIAccColumn), Me.dt760_166.ImpIVAFEIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpIVIEIAcc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.ImpIVIEIAccColumn), Me.dt760_166.ImpIVIEIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_166.ImpIVIEIAccColumn), value, Me.dt760_166.ImpIVIEIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpIVIEIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.ImpIVIEIAccColumn), Me.dt760_166.ImpIVIEIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpIVIEIIAcc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.ImpIVIEIIAccColumn), Me.dt760_166.ImpIVIEIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_166.ImpIVIEIIAccColumn), value, Me.dt760_166.ImpIVIEIIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpIVIEIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_166.ImpIVIEIIAccColumn), Me.dt760_166.ImpIVIEIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_166.Sys_IdentityColumn), Me.dt760_166.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(Me.dt760_166.Sys_IdentityColumn), value, Me.dt760_166.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
