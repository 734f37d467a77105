Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Totale_Diff() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.Totale_DiffColumn), Me.dt760_072.Totale_DiffColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.Totale_DiffColumn), value, Me.dt760_072.Totale_DiffColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Totale_Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.Totale_DiffColumn), Me.dt760_072.Totale_DiffColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ErogLib_c2_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_072.ErogLib_c2_FlagColumn), Me.dt760_072.ErogLib_c2_FlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ErogLib_c2_FlagColumn), value, Me.dt760_072.ErogLib_c2_FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property EsenteDoc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.EsenteDocColumn), Me.dt760_072.EsenteDocColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.EsenteDocColumn), value, Me.dt760_072.EsenteDocColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsenteDoc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.EsenteDocColumn), Me.dt760_072.EsenteDocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EsenteNaviInt() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.EsenteNaviIntColumn), Me.dt760_072.EsenteNaviIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.EsenteNaviIntColumn), value, Me.dt760_072.EsenteNaviIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsenteNaviInt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.EsenteNaviIntColumn), Me.dt760_072.EsenteNaviIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EsenteNaviIntPlus() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.EsenteNaviIntPlusColumn), Me.dt760_072.EsenteNaviIntPlusColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.EsenteNaviIntPlusColumn), value, Me.dt760_072.EsenteNaviIntPlusColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EsenteNaviIntPlus(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.EsenteNaviIntPlusColumn), Me.dt760_072.EsenteNaviIntPlusColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RicVendPrest() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.RicVendPrestColumn), Me.dt760_072.RicVendPrestColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.RicVendPrestColumn), value, Me.dt760_072.RicVendPrestColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RicVendPrest(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.RicVendPrestColumn), Me.dt760_072.RicVendPrestColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriRicProv() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.AltriRicProvColumn), Me.dt760_072.AltriRicProvColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.AltriRicProvColumn), value, Me.dt760_072.AltriRicProvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriRicProv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.AltriRicProvColumn), Me.dt760_072.AltriRicProvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProvPart() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.ProvPartColumn), Me.dt760_072.ProvPartColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ProvPartColumn), value, Me.dt760_072.ProvPartColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvPart(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.ProvPartColumn), Me.dt760_072.ProvPartColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriProvFin() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.AltriProvFinColumn), Me.dt760_072.AltriProvFinColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.AltriProvFinColumn), value, Me.dt760_072.AltriProvFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriProvFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.AltriProvFinColumn), Me.dt760_072.AltriProvFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotDettRicProv() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.TotDettRicProvColumn), Me.dt760_072.TotDettRicProvColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.TotDettRicProvColumn), value, Me.dt760_072.TotDettRicProvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotDettRicProv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.TotDettRicProvColumn), Me.dt760_072.TotDettRicProvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntPassFin() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntPassFinColumn), Me.dt760_072.IntPassFinColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.IntPassFinColumn), value, Me.dt760_072.IntPassFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntPassFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntPassFinColumn), Me.dt760_072.IntPassFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntPassFinCont() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntPassFinContColumn), Me.dt760_072.IntPassFinContColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.IntPassFinContColumn), value, Me.dt760_072.IntPassFinContColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntPassFinCont(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntPassFinContColumn), Me.dt760_072.IntPassFinContColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntPassFinColl() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntPassFinCollColumn), Me.dt760_072.IntPassFinCollColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.IntPassFinCollColumn), value, Me.dt760_072.IntPassFinCollColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntPassFinColl(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntPassFinCollColumn), Me.dt760_072.IntPassFinCollColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntPassFinControl() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntPassFinControlColumn), Me.dt760_072.IntPassFinControlColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.IntPassFinControlColumn), value, Me.dt760_072.IntPassFinControlColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntPassFinControl(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntPassFinControlColumn), Me.dt760_072.IntPassFinControlColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntPassFinSott() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntPassFinSottColumn), Me.dt760_072.IntPassFinSottColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.IntPassFinSottColumn), value, Me.dt760_072.IntPassFinSottColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntPassFinSott(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntPassFinSottColumn), Me.dt760_072.IntPassFinSottColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntPassFinAltri() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntPassFinAltriColumn), Me.dt760_072.IntPassFinAltriColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.IntPassFinAltriColumn), value, Me.dt760_072.IntPassFinAltriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntPassFinAltri(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntPassFinAltriColumn), Me.dt760_072.IntPassFinAltriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntPassCanLeasing() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntPassCanLeasingColumn), Me.dt760_072.IntPassCanLeasingColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.IntPassCanLeasingColumn), value, Me.dt760_072.IntPassCanLeasingColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntPassCanLeasing(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntPassCanLeasingColumn), Me.dt760_072.IntPassCanLeasingColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntPassImm() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntPassImmColumn), Me.dt760_072.IntPassImmColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.IntPassImmColumn), value, Me.dt760_072.IntPassImmColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntPassImm(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntPassImmColumn), Me.dt760_072.IntPassImmColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntMoraPassSocBen() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntMoraPassSocBenColumn), Me.dt760_072.IntMoraPassSocBenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.IntMoraPassSocBenColumn), value, Me.dt760_072.IntMoraPassSocBenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntMoraPassSocBen(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.IntMoraPassSocBenColumn), Me.dt760_072.IntMoraPassSocBenColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
