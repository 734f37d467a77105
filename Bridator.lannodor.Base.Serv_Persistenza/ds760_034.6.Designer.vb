Option Strict Off
Option Explicit On

Partial Public Class ds760_034
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_034Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property Ac1IVAFE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac1IVAFEColumn), Me.dt760_034.Ac1IVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.Ac1IVAFEColumn), value, Me.dt760_034.Ac1IVAFEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac1IVAFE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac1IVAFEColumn), Me.dt760_034.Ac1IVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SalIVIE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.SalIVIEColumn), Me.dt760_034.SalIVIEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.SalIVIEColumn), value, Me.dt760_034.SalIVIEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SalIVIE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.SalIVIEColumn), Me.dt760_034.SalIVIEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac1IVIE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac1IVIEColumn), Me.dt760_034.Ac1IVIEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.Ac1IVIEColumn), value, Me.dt760_034.Ac1IVIEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac1IVIE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac1IVIEColumn), Me.dt760_034.Ac1IVIEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2IVAFE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2IVAFEColumn), Me.dt760_034.Ac2IVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.Ac2IVAFEColumn), value, Me.dt760_034.Ac2IVAFEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2IVAFE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2IVAFEColumn), Me.dt760_034.Ac2IVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ac2IVIE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2IVIEColumn), Me.dt760_034.Ac2IVIEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.Ac2IVIEColumn), value, Me.dt760_034.Ac2IVIEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ac2IVIE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.Ac2IVIEColumn), Me.dt760_034.Ac2IVIEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_SalIVAFE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_SalIVAFEColumn), Me.dt760_034.I_SalIVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_SalIVAFEColumn), value, Me.dt760_034.I_SalIVAFEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_SalIVAFE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_SalIVAFEColumn), Me.dt760_034.I_SalIVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Ac1IVAFE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac1IVAFEColumn), Me.dt760_034.I_Ac1IVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_Ac1IVAFEColumn), value, Me.dt760_034.I_Ac1IVAFEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Ac1IVAFE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac1IVAFEColumn), Me.dt760_034.I_Ac1IVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_SalIVIE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_SalIVIEColumn), Me.dt760_034.I_SalIVIEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_SalIVIEColumn), value, Me.dt760_034.I_SalIVIEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_SalIVIE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_SalIVIEColumn), Me.dt760_034.I_SalIVIEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Ac1IVIE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac1IVIEColumn), Me.dt760_034.I_Ac1IVIEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_Ac1IVIEColumn), value, Me.dt760_034.I_Ac1IVIEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Ac1IVIE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac1IVIEColumn), Me.dt760_034.I_Ac1IVIEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Ac2IVAFE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2IVAFEColumn), Me.dt760_034.I_Ac2IVAFEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_Ac2IVAFEColumn), value, Me.dt760_034.I_Ac2IVAFEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Ac2IVAFE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2IVAFEColumn), Me.dt760_034.I_Ac2IVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Ac2IVIE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2IVIEColumn), Me.dt760_034.I_Ac2IVIEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_Ac2IVIEColumn), value, Me.dt760_034.I_Ac2IVIEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Ac2IVIE(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_Ac2IVIEColumn), Me.dt760_034.I_Ac2IVIEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSosT105_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosT105_2Column), Me.dt760_034.ImpSosT105_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.ImpSosT105_2Column), value, Me.dt760_034.ImpSosT105_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosT105_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosT105_2Column), Me.dt760_034.ImpSosT105_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpSosT105_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosT105_2Column), Me.dt760_034.I_ImpSosT105_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_ImpSosT105_2Column), value, Me.dt760_034.I_ImpSosT105_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosT105_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosT105_2Column), Me.dt760_034.I_ImpSosT105_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotIRataT_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.TotIRataT_2Column), Me.dt760_034.TotIRataT_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.TotIRataT_2Column), value, Me.dt760_034.TotIRataT_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotIRataT_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.TotIRataT_2Column), Me.dt760_034.TotIRataT_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_TotIRataT_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TotIRataT_2Column), Me.dt760_034.I_TotIRataT_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_TotIRataT_2Column), value, Me.dt760_034.I_TotIRataT_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_TotIRataT_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_TotIRataT_2Column), Me.dt760_034.I_TotIRataT_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSosMRataI_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosMRataI_2Column), Me.dt760_034.ImpSosMRataI_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.ImpSosMRataI_2Column), value, Me.dt760_034.ImpSosMRataI_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosMRataI_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosMRataI_2Column), Me.dt760_034.ImpSosMRataI_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpSosMRataI_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosMRataI_2Column), Me.dt760_034.I_ImpSosMRataI_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.I_ImpSosMRataI_2Column), value, Me.dt760_034.I_ImpSosMRataI_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosMRataI_2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.I_ImpSosMRataI_2Column), Me.dt760_034.I_ImpSosMRataI_2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpSosQ110() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ110Column), Me.dt760_034.ImpSosQ110Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_034.ImpSosQ110Column), value, Me.dt760_034.ImpSosQ110Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpSosQ110(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_034.ImpSosQ110Column), Me.dt760_034.ImpSosQ110Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
