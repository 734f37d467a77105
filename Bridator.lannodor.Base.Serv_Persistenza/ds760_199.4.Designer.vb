Partial Public Class ds760_199
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_199Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property S89ValFisFin() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S89ValFisFinColumn), Me.dt760_199.S89ValFisFinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_199.S89ValFisFinColumn), value, Me.dt760_199.S89ValFisFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S89ValFisFin(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S89ValFisFinColumn), Me.dt760_199.S89ValFisFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S90Voce() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S90VoceColumn), Me.dt760_199.S90VoceColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_199.S90VoceColumn), value, Me.dt760_199.S90VoceColumn.ColumnName)
            End Set
        End Property

        Public Property S90ValFisIni() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S90ValFisIniColumn), Me.dt760_199.S90ValFisIniColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_199.S90ValFisIniColumn), value, Me.dt760_199.S90ValFisIniColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S90ValFisIni(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S90ValFisIniColumn), Me.dt760_199.S90ValFisIniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S90Increm() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S90IncremColumn), Me.dt760_199.S90IncremColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_199.S90IncremColumn), value, Me.dt760_199.S90IncremColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S90Increm(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S90IncremColumn), Me.dt760_199.S90IncremColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S90Decrem() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S90DecremColumn), Me.dt760_199.S90DecremColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_199.S90DecremColumn), value, Me.dt760_199.S90DecremColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S90Decrem(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S90DecremColumn), Me.dt760_199.S90DecremColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S90ValFisFin() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S90ValFisFinColumn), Me.dt760_199.S90ValFisFinColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_199.S90ValFisFinColumn), value, Me.dt760_199.S90ValFisFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S90ValFisFin(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S90ValFisFinColumn), Me.dt760_199.S90ValFisFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S91CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S91CodFisColumn), Me.dt760_199.S91CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_199.S91CodFisColumn), value, Me.dt760_199.S91CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property S91_RH() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S91_RHColumn), Me.dt760_199.S91_RHColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_199.S91_RHColumn), value, Me.dt760_199.S91_RHColumn.ColumnName)
            End Set
        End Property

        Public Property S91_Per1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S91_Per1Column), Me.dt760_199.S91_Per1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_199.S91_Per1Column), value, Me.dt760_199.S91_Per1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S91_Per1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S91_Per1Column), Me.dt760_199.S91_Per1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S91_PerCorr() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S91_PerCorrColumn), Me.dt760_199.S91_PerCorrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_199.S91_PerCorrColumn), value, Me.dt760_199.S91_PerCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S91_PerCorr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S91_PerCorrColumn), Me.dt760_199.S91_PerCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S92c1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S92c1Column), Me.dt760_199.S92c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_199.S92c1Column), value, Me.dt760_199.S92c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S92c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S92c1Column), Me.dt760_199.S92c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S92c2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S92c2Column), Me.dt760_199.S92c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_199.S92c2Column), value, Me.dt760_199.S92c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S92c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S92c2Column), Me.dt760_199.S92c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S93PerdPre() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S93PerdPreColumn), Me.dt760_199.S93PerdPreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_199.S93PerdPreColumn), value, Me.dt760_199.S93PerdPreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S93PerdPre(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S93PerdPreColumn), Me.dt760_199.S93PerdPreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S93() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S93Column), Me.dt760_199.S93Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_199.S93Column), value, Me.dt760_199.S93Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S93(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S93Column), Me.dt760_199.S93Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S94CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S94CodFisColumn), Me.dt760_199.S94CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_199.S94CodFisColumn), value, Me.dt760_199.S94CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property S94_RH() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_199.S94_RHColumn), Me.dt760_199.S94_RHColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dt760_199.S94_RHColumn), value, Me.dt760_199.S94_RHColumn.ColumnName)
            End Set
        End Property

        Public Property S94_Per1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S94_Per1Column), Me.dt760_199.S94_Per1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_199.S94_Per1Column), value, Me.dt760_199.S94_Per1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S94_Per1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S94_Per1Column), Me.dt760_199.S94_Per1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S94_PerCorr() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S94_PerCorrColumn), Me.dt760_199.S94_PerCorrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_199.S94_PerCorrColumn), value, Me.dt760_199.S94_PerCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S94_PerCorr(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S94_PerCorrColumn), Me.dt760_199.S94_PerCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S95c1() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S95c1Column), Me.dt760_199.S95c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_199.S95c1Column), value, Me.dt760_199.S95c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S95c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S95c1Column), Me.dt760_199.S95c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S95c2() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S95c2Column), Me.dt760_199.S95c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_199.S95c2Column), value, Me.dt760_199.S95c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S95c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S95c2Column), Me.dt760_199.S95c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S96PerdPre() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S96PerdPreColumn), Me.dt760_199.S96PerdPreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me(Me.dt760_199.S96PerdPreColumn), value, Me.dt760_199.S96PerdPreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S96PerdPre(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_199.S96PerdPreColumn), Me.dt760_199.S96PerdPreColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
