Option Explicit On
Option Strict On

Partial Public Class ds760_086
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_086Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_086 As _760_086DataTable

        Public Property A_RedEstIIAcc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.A_RedEstIIAccColumn), dt760_086.A_RedEstIIAccColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_086.A_RedEstIIAccColumn), value, dt760_086.A_RedEstIIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A_RedEstIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.A_RedEstIIAccColumn), dt760_086.A_RedEstIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_NumTotQuaCompCNM() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_086.A_NumTotQuaCompCNMColumn), dt760_086.A_NumTotQuaCompCNMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dt760_086.A_NumTotQuaCompCNMColumn), value, dt760_086.A_NumTotQuaCompCNMColumn.ColumnName)
            End Set
        End Property

        Public Property A_TariffaCNM() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.A_TariffaCNMColumn), dt760_086.A_TariffaCNMColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_086.A_TariffaCNMColumn), value, dt760_086.A_TariffaCNMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A_TariffaCNM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.A_TariffaCNMColumn), dt760_086.A_TariffaCNMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_CompensoCNM() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.A_CompensoCNMColumn), dt760_086.A_CompensoCNMColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_086.A_CompensoCNMColumn), value, dt760_086.A_CompensoCNMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A_CompensoCNM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.A_CompensoCNMColumn), dt760_086.A_CompensoCNMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_ImpQuoCons() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.A_ImpQuoConsColumn), dt760_086.A_ImpQuoConsColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_086.A_ImpQuoConsColumn), value, dt760_086.A_ImpQuoConsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A_ImpQuoCons(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.A_ImpQuoConsColumn), dt760_086.A_ImpQuoConsColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_ImpQuoTrust() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.A_ImpQuoTrustColumn), dt760_086.A_ImpQuoTrustColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_086.A_ImpQuoTrustColumn), value, dt760_086.A_ImpQuoTrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A_ImpQuoTrust(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.A_ImpQuoTrustColumn), dt760_086.A_ImpQuoTrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_ImpQuoTrasp() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.A_ImpQuoTraspColumn), dt760_086.A_ImpQuoTraspColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_086.A_ImpQuoTraspColumn), value, dt760_086.A_ImpQuoTraspColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A_ImpQuoTrasp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.A_ImpQuoTraspColumn), dt760_086.A_ImpQuoTraspColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_ImpQuoInvioDicRed() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.A_ImpQuoInvioDicRedColumn), dt760_086.A_ImpQuoInvioDicRedColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_086.A_ImpQuoInvioDicRedColumn), value, dt760_086.A_ImpQuoInvioDicRedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A_ImpQuoInvioDicRed(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.A_ImpQuoInvioDicRedColumn), dt760_086.A_ImpQuoInvioDicRedColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property A_ImpQuoInvioDicIrap() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.A_ImpQuoInvioDicIrapColumn), dt760_086.A_ImpQuoInvioDicIrapColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_086.A_ImpQuoInvioDicIrapColumn), value, dt760_086.A_ImpQuoInvioDicIrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property A_ImpQuoInvioDicIrap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.A_ImpQuoInvioDicIrapColumn), dt760_086.A_ImpQuoInvioDicIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_ReddEuro() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.B_ReddEuroColumn), dt760_086.B_ReddEuroColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_086.B_ReddEuroColumn), value, dt760_086.B_ReddEuroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_ReddEuro(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.B_ReddEuroColumn), dt760_086.B_ReddEuroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_Perc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.B_PercColumn), dt760_086.B_PercColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_086.B_PercColumn), value, dt760_086.B_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.B_PercColumn), dt760_086.B_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_Minimo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.B_MinimoColumn), dt760_086.B_MinimoColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_086.B_MinimoColumn), value, dt760_086.B_MinimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.B_MinimoColumn), dt760_086.B_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_Massimo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.B_MassimoColumn), dt760_086.B_MassimoColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_086.B_MassimoColumn), value, dt760_086.B_MassimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.B_MassimoColumn), dt760_086.B_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property B_CalTotale() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_086.B_CalTotaleColumn), dt760_086.B_CalTotaleColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(dt760_086.B_CalTotaleColumn), value, dt760_086.B_CalTotaleColumn.ColumnName)
            End Set
        End Property

        Public Property B_Totale() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.B_TotaleColumn), dt760_086.B_TotaleColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_086.B_TotaleColumn), value, dt760_086.B_TotaleColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property B_Totale(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.B_TotaleColumn), dt760_086.B_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_NumRA() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_086.C_NumRAColumn), dt760_086.C_NumRAColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_086.C_NumRAColumn), value, dt760_086.C_NumRAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_NumRA(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_086.C_NumRAColumn), dt760_086.C_NumRAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_RA() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.C_RAColumn), dt760_086.C_RAColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_086.C_RAColumn), value, dt760_086.C_RAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_RA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.C_RAColumn), dt760_086.C_RAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_NumRB() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_086.C_NumRBColumn), dt760_086.C_NumRBColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_086.C_NumRBColumn), value, dt760_086.C_NumRBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_NumRB(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_086.C_NumRBColumn), dt760_086.C_NumRBColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C_RB() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.C_RBColumn), dt760_086.C_RBColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                MyBase.SetField(Me(dt760_086.C_RBColumn), value, dt760_086.C_RBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C_RB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_086.C_RBColumn), dt760_086.C_RBColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
