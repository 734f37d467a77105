Partial Public Class ds760_168
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_168Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_168 As _760_168DataTable

        Public Property GN4_DaRS() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN4_DaRSColumn), dt760_168.GN4_DaRSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN4_DaRSColumn), value, dt760_168.GN4_DaRSColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN4_DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN4_DaRSColumn), dt760_168.GN4_DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN4_DaRSPiena() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN4_DaRSPienaColumn), dt760_168.GN4_DaRSPienaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN4_DaRSPienaColumn), value, dt760_168.GN4_DaRSPienaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN4_DaRSPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN4_DaRSPienaColumn), dt760_168.GN4_DaRSPienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN4_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_168.GN4_FlagColumn), dt760_168.GN4_FlagColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna GN4_Flag della tabella 760_168", value.ToString))
                Else
                    Me.SetField(Me(dt760_168.GN4_FlagColumn), value, dt760_168.GN4_FlagColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property GN4_DiCui() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN4_DiCuiColumn), dt760_168.GN4_DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN4_DiCuiColumn), value, dt760_168.GN4_DiCuiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN4_DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN4_DiCuiColumn), dt760_168.GN4_DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN4_PerdPiena() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN4_PerdPienaColumn), dt760_168.GN4_PerdPienaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN4_PerdPienaColumn), value, dt760_168.GN4_PerdPienaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN4_PerdPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN4_PerdPienaColumn), dt760_168.GN4_PerdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN4_Ricevuta() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN4_RicevutaColumn), dt760_168.GN4_RicevutaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN4_RicevutaColumn), value, dt760_168.GN4_RicevutaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN4_Ricevuta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN4_RicevutaColumn), dt760_168.GN4_RicevutaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN4() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN4Column), dt760_168.GN4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN4Column), value, dt760_168.GN4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN4Column), dt760_168.GN4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN5_PerdNoComp() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN5_PerdNoCompColumn), dt760_168.GN5_PerdNoCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN5_PerdNoCompColumn), value, dt760_168.GN5_PerdNoCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN5_PerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN5_PerdNoCompColumn), dt760_168.GN5_PerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN5_ProvEsenti() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN5_ProvEsentiColumn), dt760_168.GN5_ProvEsentiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN5_ProvEsentiColumn), value, dt760_168.GN5_ProvEsentiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN5_ProvEsenti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN5_ProvEsentiColumn), dt760_168.GN5_ProvEsentiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN5() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN5Column), dt760_168.GN5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN5Column), value, dt760_168.GN5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN5Column), dt760_168.GN5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN6DaRF58() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN6DaRF58Column), dt760_168.GN6DaRF58Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN6DaRF58Column), value, dt760_168.GN6DaRF58Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN6DaRF58(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN6DaRF58Column), dt760_168.GN6DaRF58Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN6NoAssog() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN6NoAssogColumn), dt760_168.GN6NoAssogColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN6NoAssogColumn), value, dt760_168.GN6NoAssogColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN6NoAssog(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN6NoAssogColumn), dt760_168.GN6NoAssogColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN6Prov() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN6ProvColumn), dt760_168.GN6ProvColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN6ProvColumn), value, dt760_168.GN6ProvColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN6Prov(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN6ProvColumn), dt760_168.GN6ProvColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN6Redd() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN6ReddColumn), dt760_168.GN6ReddColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN6ReddColumn), value, dt760_168.GN6ReddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN6Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN6ReddColumn), dt760_168.GN6ReddColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN6StartUp() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN6StartUpColumn), dt760_168.GN6StartUpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN6StartUpColumn), value, dt760_168.GN6StartUpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN6StartUp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN6StartUpColumn), dt760_168.GN6StartUpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN6ACE() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN6ACEColumn), dt760_168.GN6ACEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN6ACEColumn), value, dt760_168.GN6ACEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN6ACE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN6ACEColumn), dt760_168.GN6ACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN6TerzoSettore() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN6TerzoSettoreColumn), dt760_168.GN6TerzoSettoreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN6TerzoSettoreColumn), value, dt760_168.GN6TerzoSettoreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN6TerzoSettore(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN6TerzoSettoreColumn), dt760_168.GN6TerzoSettoreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN6() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN6Column), dt760_168.GN6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN6Column), value, dt760_168.GN6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN6Column), dt760_168.GN6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GN7DaRX1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN7DaRX1Column), dt760_168.GN7DaRX1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_168.GN7DaRX1Column), value, dt760_168.GN7DaRX1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GN7DaRX1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_168.GN7DaRX1Column), dt760_168.GN7DaRX1Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
