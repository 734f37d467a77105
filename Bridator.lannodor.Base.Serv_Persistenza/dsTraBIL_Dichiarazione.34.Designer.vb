Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

Partial Public Class _BIL_088Row
        Inherits DataRowBase

        Public Property MessaggiCons() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.MessaggiConsColumn), dtBIL_088.MessaggiConsColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.MessaggiConsColumn), value, dtBIL_088.MessaggiConsColumn.ColumnName)
            End Set
        End Property

        Public Property MetodoRendicontoCon() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.MetodoRendicontoConColumn), dtBIL_088.MetodoRendicontoConColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.MetodoRendicontoConColumn), value, dtBIL_088.MetodoRendicontoConColumn.ColumnName)
            End Set
        End Property

        Public Property Erro_661() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_661Column), dtBIL_088.Erro_661Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_661Column), value, dtBIL_088.Erro_661Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B01() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B01Column), dtBIL_088.Erro_B01Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B01Column), value, dtBIL_088.Erro_B01Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B02() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B02Column), dtBIL_088.Erro_B02Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B02Column), value, dtBIL_088.Erro_B02Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B03() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B03Column), dtBIL_088.Erro_B03Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B03Column), value, dtBIL_088.Erro_B03Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B04() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B04Column), dtBIL_088.Erro_B04Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B04Column), value, dtBIL_088.Erro_B04Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B05() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B05Column), dtBIL_088.Erro_B05Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B05Column), value, dtBIL_088.Erro_B05Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B06() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B06Column), dtBIL_088.Erro_B06Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B06Column), value, dtBIL_088.Erro_B06Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B07() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B07Column), dtBIL_088.Erro_B07Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B07Column), value, dtBIL_088.Erro_B07Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B08() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B08Column), dtBIL_088.Erro_B08Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B08Column), value, dtBIL_088.Erro_B08Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B09() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B09Column), dtBIL_088.Erro_B09Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B09Column), value, dtBIL_088.Erro_B09Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B10() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B10Column), dtBIL_088.Erro_B10Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B10Column), value, dtBIL_088.Erro_B10Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B11() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B11Column), dtBIL_088.Erro_B11Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B11Column), value, dtBIL_088.Erro_B11Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B12() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B12Column), dtBIL_088.Erro_B12Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B12Column), value, dtBIL_088.Erro_B12Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B13() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B13Column), dtBIL_088.Erro_B13Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B13Column), value, dtBIL_088.Erro_B13Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B14() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B14Column), dtBIL_088.Erro_B14Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B14Column), value, dtBIL_088.Erro_B14Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B15() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B15Column), dtBIL_088.Erro_B15Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B15Column), value, dtBIL_088.Erro_B15Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B16() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B16Column), dtBIL_088.Erro_B16Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B16Column), value, dtBIL_088.Erro_B16Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B17() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B17Column), dtBIL_088.Erro_B17Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B17Column), value, dtBIL_088.Erro_B17Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B18() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B18Column), dtBIL_088.Erro_B18Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B18Column), value, dtBIL_088.Erro_B18Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B19() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B19Column), dtBIL_088.Erro_B19Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B19Column), value, dtBIL_088.Erro_B19Column.ColumnName)
            End Set
        End Property

        Public Property Erro_B20() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.Erro_B20Column), dtBIL_088.Erro_B20Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.Erro_B20Column), value, dtBIL_088.Erro_B20Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_B01() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_B01Column), dtBIL_088.ErroC_B01Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_B01Column), value, dtBIL_088.ErroC_B01Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_B02() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_B02Column), dtBIL_088.ErroC_B02Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_B02Column), value, dtBIL_088.ErroC_B02Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_B03() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_B03Column), dtBIL_088.ErroC_B03Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_B03Column), value, dtBIL_088.ErroC_B03Column.ColumnName)
            End Set
        End Property

        Public Property ErroC_B04() As Short
            Get
                Return GetFieldShort(Me(dtBIL_088.ErroC_B04Column), dtBIL_088.ErroC_B04Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtBIL_088.ErroC_B04Column), value, dtBIL_088.ErroC_B04Column.ColumnName)
            End Set
        End Property

    End Class

End Class
