Option Explicit On 

Partial Public Class ds760_110
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_110Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property D7() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D7Column), Me.dt760_110.D7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D7Column), value, Me.dt760_110.D7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_110.D7Column), Me.dt760_110.D7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D8Column), Me.dt760_110.D8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D8Column), value, Me.dt760_110.D8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D8Column), Me.dt760_110.D8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D9Column), Me.dt760_110.D9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D9Column), value, Me.dt760_110.D9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D9Column), Me.dt760_110.D9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D10Agri() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D10AgriColumn), Me.dt760_110.D10AgriColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D10AgriColumn), value, Me.dt760_110.D10AgriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D10Agri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D10AgriColumn), Me.dt760_110.D10AgriColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D10Prod() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D10ProdColumn), Me.dt760_110.D10ProdColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D10ProdColumn), value, Me.dt760_110.D10ProdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D10Prod(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D10ProdColumn), Me.dt760_110.D10ProdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D10Forn() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D10FornColumn), Me.dt760_110.D10FornColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D10FornColumn), value, Me.dt760_110.D10FornColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D10Forn(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D10FornColumn), Me.dt760_110.D10FornColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D10CommPiante() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D10CommPianteColumn), Me.dt760_110.D10CommPianteColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D10CommPianteColumn), value, Me.dt760_110.D10CommPianteColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D10CommPiante(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D10CommPianteColumn), Me.dt760_110.D10CommPianteColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D10EnergiaRinnov() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D10EnergiaRinnovColumn), Me.dt760_110.D10EnergiaRinnovColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D10EnergiaRinnovColumn), value, Me.dt760_110.D10EnergiaRinnovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D10EnergiaRinnov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D10EnergiaRinnovColumn), Me.dt760_110.D10EnergiaRinnovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D10EnoOleo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D10EnoOleoColumn), Me.dt760_110.D10EnoOleoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D10EnoOleoColumn), value, Me.dt760_110.D10EnoOleoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D10EnoOleo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D10EnoOleoColumn), Me.dt760_110.D10EnoOleoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D10Column), Me.dt760_110.D10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D10Column), value, Me.dt760_110.D10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D10Column), Me.dt760_110.D10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D11Column), Me.dt760_110.D11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D11Column), value, Me.dt760_110.D11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D11Column), Me.dt760_110.D11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D12Column), Me.dt760_110.D12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D12Column), value, Me.dt760_110.D12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D12Column), Me.dt760_110.D12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D14() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D14Column), Me.dt760_110.D14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D14Column), value, Me.dt760_110.D14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D14Column), Me.dt760_110.D14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdAnno() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.PerdAnnoColumn), Me.dt760_110.PerdAnnoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.PerdAnnoColumn), value, Me.dt760_110.PerdAnnoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdAnno(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.PerdAnnoColumn), Me.dt760_110.PerdAnnoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdPiena() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.PerdPienaColumn), Me.dt760_110.PerdPienaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.PerdPienaColumn), value, Me.dt760_110.PerdPienaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.PerdPienaColumn), Me.dt760_110.PerdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerdDiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.PerdDiCuiColumn), Me.dt760_110.PerdDiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.PerdDiCuiColumn), value, Me.dt760_110.PerdDiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdDiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.PerdDiCuiColumn), Me.dt760_110.PerdDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D15() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D15Column), Me.dt760_110.D15Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D15Column), value, Me.dt760_110.D15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D15(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D15Column), Me.dt760_110.D15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D16Redd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D16ReddColumn), Me.dt760_110.D16ReddColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D16ReddColumn), value, Me.dt760_110.D16ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D16Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D16ReddColumn), Me.dt760_110.D16ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property D16_Trust() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D16_TrustColumn), Me.dt760_110.D16_TrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.D16_TrustColumn), value, Me.dt760_110.D16_TrustColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D16_Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.D16_TrustColumn), Me.dt760_110.D16_TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RitAcc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_110.RitAccColumn), Me.dt760_110.RitAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_110.RitAccColumn), value, Me.dt760_110.RitAccColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
