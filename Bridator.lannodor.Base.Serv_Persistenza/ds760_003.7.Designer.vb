Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits DataSetBase

    Partial Public Class _760_003Row
        Inherits DataRowBase


        Property Fondi_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_003.Fondi_c2Column), dt760_003.Fondi_c2Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.Fondi_c2Column), value, dt760_003.Fondi_c2Column.ColumnName)
            End Set
        End Property

        ReadOnly Property Fondi_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.Fondi_c2Column), dt760_003.Fondi_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        Property Fondi_c3() As Long
            Get
                Return GetFieldlong(Me(dt760_003.Fondi_c3Column), dt760_003.Fondi_c3Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.Fondi_c3Column), value, dt760_003.Fondi_c3Column.ColumnName)
            End Set
        End Property

        ReadOnly Property Fondi_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.Fondi_c3Column), dt760_003.Fondi_c3Column.ColumnName, bolNegative)
            End Get
        End Property


        Property Fondi_c4() As Long
            Get
                Return GetFieldlong(Me(dt760_003.Fondi_c4Column), dt760_003.Fondi_c4Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.Fondi_c4Column), value, dt760_003.Fondi_c4Column.ColumnName)
            End Set
        End Property

        ReadOnly Property Fondi_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.Fondi_c4Column), dt760_003.Fondi_c4Column.ColumnName, bolNegative)
            End Get
        End Property


        Property Debiti_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_003.Debiti_c1Column), dt760_003.Debiti_c1Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.Debiti_c1Column), value, dt760_003.Debiti_c1Column.ColumnName)
            End Set
        End Property

        ReadOnly Property Debiti_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.Debiti_c1Column), dt760_003.Debiti_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        Property Debiti_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_003.Debiti_c2Column), dt760_003.Debiti_c2Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.Debiti_c2Column), value, dt760_003.Debiti_c2Column.ColumnName)
            End Set
        End Property

        ReadOnly Property Debiti_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.Debiti_c2Column), dt760_003.Debiti_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        Property Finanz_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_003.Finanz_c1Column), dt760_003.Finanz_c1Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.Finanz_c1Column), value, dt760_003.Finanz_c1Column.ColumnName)
            End Set
        End Property

        ReadOnly Property Finanz_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.Finanz_c1Column), dt760_003.Finanz_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        Property Finanz_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_003.Finanz_c2Column), dt760_003.Finanz_c2Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.Finanz_c2Column), value, dt760_003.Finanz_c2Column.ColumnName)
            End Set
        End Property

        ReadOnly Property Finanz_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.Finanz_c2Column), dt760_003.Finanz_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        Property Anticipi_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_003.Anticipi_c1Column), dt760_003.Anticipi_c1Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.Anticipi_c1Column), value, dt760_003.Anticipi_c1Column.ColumnName)
            End Set
        End Property

        ReadOnly Property Anticipi_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.Anticipi_c1Column), dt760_003.Anticipi_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        Property Anticipi_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_003.Anticipi_c2Column), dt760_003.Anticipi_c2Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.Anticipi_c2Column), value, dt760_003.Anticipi_c2Column.ColumnName)
            End Set
        End Property

        ReadOnly Property Anticipi_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.Anticipi_c2Column), dt760_003.Anticipi_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        Property Passivita_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_003.Passivita_c1Column), dt760_003.Passivita_c1Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.Passivita_c1Column), value, dt760_003.Passivita_c1Column.ColumnName)
            End Set
        End Property

        ReadOnly Property Passivita_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.Passivita_c1Column), dt760_003.Passivita_c1Column.ColumnName, bolNegative)
            End Get
        End Property


        Property Passivita_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_003.Passivita_c2Column), dt760_003.Passivita_c2Column.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.Passivita_c2Column), value, dt760_003.Passivita_c2Column.ColumnName)
            End Set
        End Property

        ReadOnly Property Passivita_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.Passivita_c2Column), dt760_003.Passivita_c2Column.ColumnName, bolNegative)
            End Get
        End Property


        Property Ricavi() As Long
            Get
                Return GetFieldlong(Me(dt760_003.RicaviColumn), dt760_003.RicaviColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.RicaviColumn), value, dt760_003.RicaviColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property Ricavi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.RicaviColumn), dt760_003.RicaviColumn.ColumnName, bolNegative)
            End Get
        End Property


        Property AltriRic() As Long
            Get
                Return GetFieldlong(Me(dt760_003.AltriRicColumn), dt760_003.AltriRicColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.AltriRicColumn), value, dt760_003.AltriRicColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property AltriRic(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.AltriRicColumn), dt760_003.AltriRicColumn.ColumnName, bolNegative)
            End Get
        End Property


        Property VarRimanenze() As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarRimanenzeColumn), dt760_003.VarRimanenzeColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.VarRimanenzeColumn), value, dt760_003.VarRimanenzeColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property VarRimanenze(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.VarRimanenzeColumn), dt760_003.VarRimanenzeColumn.ColumnName, bolNegative)
            End Get
        End Property


        Property MateriePrime() As Long
            Get
                Return GetFieldlong(Me(dt760_003.MateriePrimeColumn), dt760_003.MateriePrimeColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.MateriePrimeColumn), value, dt760_003.MateriePrimeColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property MateriePrime(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.MateriePrimeColumn), dt760_003.MateriePrimeColumn.ColumnName, bolNegative)
            End Get
        End Property


        Property CostiDip() As Long
            Get
                Return GetFieldlong(Me(dt760_003.CostiDipColumn), dt760_003.CostiDipColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.CostiDipColumn), value, dt760_003.CostiDipColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property CostiDip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.CostiDipColumn), dt760_003.CostiDipColumn.ColumnName, bolNegative)
            End Get
        End Property


        Property SvalAmm() As Long
            Get
                Return GetFieldlong(Me(dt760_003.SvalAmmColumn), dt760_003.SvalAmmColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.SvalAmmColumn), value, dt760_003.SvalAmmColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property SvalAmm(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.SvalAmmColumn), dt760_003.SvalAmmColumn.ColumnName, bolNegative)
            End Get
        End Property


        Property AltriCosti() As Long
            Get
                Return GetFieldlong(Me(dt760_003.AltriCostiColumn), dt760_003.AltriCostiColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.AltriCostiColumn), value, dt760_003.AltriCostiColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property AltriCosti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.AltriCostiColumn), dt760_003.AltriCostiColumn.ColumnName, bolNegative)
            End Get
        End Property


        Property CostiTot() As Long
            Get
                Return GetFieldlong(Me(dt760_003.CostiTotColumn), dt760_003.CostiTotColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_003.CostiTotColumn), value, dt760_003.CostiTotColumn.ColumnName)
            End Set
        End Property

        ReadOnly Property CostiTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_003.CostiTotColumn), dt760_003.CostiTotColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
