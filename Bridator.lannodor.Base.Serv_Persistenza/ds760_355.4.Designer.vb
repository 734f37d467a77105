Option Strict Off
Option Explicit On

Partial Public Class ds760_355
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_355Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Overloads Property F58_ReddPart_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F58_ReddPart_c1Column), Me.dt760_355.F58_ReddPart_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F58_ReddPart_c1Column), value, Me.dt760_355.F58_ReddPart_c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F58_ReddPart_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F58_ReddPart_c1Column), Me.dt760_355.F58_ReddPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property F58_ReddPart_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F58_ReddPart_c2Column), Me.dt760_355.F58_ReddPart_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F58_ReddPart_c2Column), value, Me.dt760_355.F58_ReddPart_c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F58_ReddPart_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F58_ReddPart_c2Column), Me.dt760_355.F58_ReddPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property F58_ReddPart_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F58_ReddPart_c3Column), Me.dt760_355.F58_ReddPart_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F58_ReddPart_c3Column), value, Me.dt760_355.F58_ReddPart_c3Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F58_ReddPart_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F58_ReddPart_c3Column), Me.dt760_355.F58_ReddPart_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property F58_ReddPart_TOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F58_ReddPart_TOTColumn), Me.dt760_355.F58_ReddPart_TOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F58_ReddPart_TOTColumn), value, Me.dt760_355.F58_ReddPart_TOTColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F58_ReddPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F58_ReddPart_TOTColumn), Me.dt760_355.F58_ReddPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property F59_PerdPart_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F59_PerdPart_c1Column), Me.dt760_355.F59_PerdPart_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F59_PerdPart_c1Column), value, Me.dt760_355.F59_PerdPart_c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F59_PerdPart_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F59_PerdPart_c1Column), Me.dt760_355.F59_PerdPart_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property F59_PerdPart_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F59_PerdPart_c2Column), Me.dt760_355.F59_PerdPart_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F59_PerdPart_c2Column), value, Me.dt760_355.F59_PerdPart_c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F59_PerdPart_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F59_PerdPart_c2Column), Me.dt760_355.F59_PerdPart_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property F59_PerdPart_TOT() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F59_PerdPart_TOTColumn), Me.dt760_355.F59_PerdPart_TOTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F59_PerdPart_TOTColumn), value, Me.dt760_355.F59_PerdPart_TOTColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F59_PerdPart_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F59_PerdPart_TOTColumn), Me.dt760_355.F59_PerdPart_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property F60_PerditeNoComp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F60_PerditeNoCompColumn), Me.dt760_355.F60_PerditeNoCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F60_PerditeNoCompColumn), value, Me.dt760_355.F60_PerditeNoCompColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F60_PerditeNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F60_PerditeNoCompColumn), Me.dt760_355.F60_PerditeNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property F60_ReddLordo_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F60_ReddLordo_c2Column), Me.dt760_355.F60_ReddLordo_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F60_ReddLordo_c2Column), value, Me.dt760_355.F60_ReddLordo_c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F60_ReddLordo_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F60_ReddLordo_c2Column), Me.dt760_355.F60_ReddLordo_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property F61_ErogLib_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F61_ErogLib_c2Column), Me.dt760_355.F61_ErogLib_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F61_ErogLib_c2Column), value, Me.dt760_355.F61_ErogLib_c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F61_ErogLib_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F61_ErogLib_c2Column), Me.dt760_355.F61_ErogLib_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property F63_Reddito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F63_RedditoColumn), Me.dt760_355.F63_RedditoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F63_RedditoColumn), value, Me.dt760_355.F63_RedditoColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F63_Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F63_RedditoColumn), Me.dt760_355.F63_RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property F65_AgevACE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F65_AgevACEColumn), Me.dt760_355.F65_AgevACEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F65_AgevACEColumn), value, Me.dt760_355.F65_AgevACEColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F65_AgevACE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F65_AgevACEColumn), Me.dt760_355.F65_AgevACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property F66_ReddTrust_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F66_ReddTrust_c1Column), Me.dt760_355.F66_ReddTrust_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F66_ReddTrust_c1Column), value, Me.dt760_355.F66_ReddTrust_c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F66_ReddTrust_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F66_ReddTrust_c1Column), Me.dt760_355.F66_ReddTrust_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property F66_ReddTrust_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F66_ReddTrust_c2Column), Me.dt760_355.F66_ReddTrust_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F66_ReddTrust_c2Column), value, Me.dt760_355.F66_ReddTrust_c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F66_ReddTrust_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F66_ReddTrust_c2Column), Me.dt760_355.F66_ReddTrust_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property F66_ReddTrust_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F66_ReddTrust_c3Column), Me.dt760_355.F66_ReddTrust_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F66_ReddTrust_c3Column), value, Me.dt760_355.F66_ReddTrust_c3Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F66_ReddTrust_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F66_ReddTrust_c3Column), Me.dt760_355.F66_ReddTrust_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property F67_PerdPrecTrust_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F67_PerdPrecTrust_c1Column), Me.dt760_355.F67_PerdPrecTrust_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F67_PerdPrecTrust_c1Column), value, Me.dt760_355.F67_PerdPrecTrust_c1Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F67_PerdPrecTrust_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F67_PerdPrecTrust_c1Column), Me.dt760_355.F67_PerdPrecTrust_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property F67_PerdPrecTrust_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F67_PerdPrecTrust_c2Column), Me.dt760_355.F67_PerdPrecTrust_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F67_PerdPrecTrust_c2Column), value, Me.dt760_355.F67_PerdPrecTrust_c2Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F67_PerdPrecTrust_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F67_PerdPrecTrust_c2Column), Me.dt760_355.F67_PerdPrecTrust_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property F67_PerdPrecTrust_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F67_PerdPrecTrust_c3Column), Me.dt760_355.F67_PerdPrecTrust_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_355.F67_PerdPrecTrust_c3Column), value, Me.dt760_355.F67_PerdPrecTrust_c3Column.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property F67_PerdPrecTrust_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F67_PerdPrecTrust_c3Column), Me.dt760_355.F67_PerdPrecTrust_c3Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
