Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits DataSetBase
    
    Partial Public Class _760_072Row
        Inherits DataRowBase
        
        Public Property IntMoraPassSocSci() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.IntMoraPassSocSciColumn), Me.dt760_072.IntMoraPassSocSciColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.IntMoraPassSocSciColumn), value, Me.dt760_072.IntMoraPassSocSciColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntMoraPassSocSci(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.IntMoraPassSocSciColumn), Me.dt760_072.IntMoraPassSocSciColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotaleDetFinPass() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.TotaleDetFinPassColumn), Me.dt760_072.TotaleDetFinPassColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.TotaleDetFinPassColumn), value, Me.dt760_072.TotaleDetFinPassColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotaleDetFinPass(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.TotaleDetFinPassColumn), Me.dt760_072.TotaleDetFinPassColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntOnePassSocBen() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.IntOnePassSocBenColumn), Me.dt760_072.IntOnePassSocBenColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.IntOnePassSocBenColumn), value, Me.dt760_072.IntOnePassSocBenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntOnePassSocBen(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.IntOnePassSocBenColumn), Me.dt760_072.IntOnePassSocBenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IntOnePassSocSci() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.IntOnePassSocSciColumn), Me.dt760_072.IntOnePassSocSciColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.IntOnePassSocSciColumn), value, Me.dt760_072.IntOnePassSocSciColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IntOnePassSocSci(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.IntOnePassSocSciColumn), Me.dt760_072.IntOnePassSocSciColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriIntPassivi() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.AltriIntPassiviColumn), Me.dt760_072.AltriIntPassiviColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.AltriIntPassiviColumn), value, Me.dt760_072.AltriIntPassiviColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriIntPassivi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.AltriIntPassiviColumn), Me.dt760_072.AltriIntPassiviColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreIscrImm() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.CreIscrImmColumn), Me.dt760_072.CreIscrImmColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.CreIscrImmColumn), value, Me.dt760_072.CreIscrImmColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreIscrImm(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.CreIscrImmColumn), Me.dt760_072.CreIscrImmColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreIscrImpCont() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.CreIscrImpContColumn), Me.dt760_072.CreIscrImpContColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.CreIscrImpContColumn), value, Me.dt760_072.CreIscrImpContColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreIscrImpCont(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.CreIscrImpContColumn), Me.dt760_072.CreIscrImpContColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreIscrImpColl() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.CreIscrImpCollColumn), Me.dt760_072.CreIscrImpCollColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.CreIscrImpCollColumn), value, Me.dt760_072.CreIscrImpCollColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreIscrImpColl(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.CreIscrImpCollColumn), Me.dt760_072.CreIscrImpCollColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreIscrImpControl() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.CreIscrImpControlColumn), Me.dt760_072.CreIscrImpControlColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.CreIscrImpControlColumn), value, Me.dt760_072.CreIscrImpControlColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreIscrImpControl(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.CreIscrImpControlColumn), Me.dt760_072.CreIscrImpControlColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreIscrImpSott() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.CreIscrImpSottColumn), Me.dt760_072.CreIscrImpSottColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.CreIscrImpSottColumn), value, Me.dt760_072.CreIscrImpSottColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreIscrImpSott(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.CreIscrImpSottColumn), Me.dt760_072.CreIscrImpSottColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreIscrAltri() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.CreIscrAltriColumn), Me.dt760_072.CreIscrAltriColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.CreIscrAltriColumn), value, Me.dt760_072.CreIscrAltriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreIscrAltri(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.CreIscrAltriColumn), Me.dt760_072.CreIscrAltriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TitIscrImp() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.TitIscrImpColumn), Me.dt760_072.TitIscrImpColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.TitIscrImpColumn), value, Me.dt760_072.TitIscrImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TitIscrImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.TitIscrImpColumn), Me.dt760_072.TitIscrImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TitIscrAttCirc() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.TitIscrAttCircColumn), Me.dt760_072.TitIscrAttCircColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.TitIscrAttCircColumn), value, Me.dt760_072.TitIscrAttCircColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TitIscrAttCirc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.TitIscrAttCircColumn), Me.dt760_072.TitIscrAttCircColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProvDiv() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.ProvDivColumn), Me.dt760_072.ProvDivColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.ProvDivColumn), value, Me.dt760_072.ProvDivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvDiv(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.ProvDivColumn), Me.dt760_072.ProvDivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProvDivImpCont() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.ProvDivImpContColumn), Me.dt760_072.ProvDivImpContColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.ProvDivImpContColumn), value, Me.dt760_072.ProvDivImpContColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvDivImpCont(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.ProvDivImpContColumn), Me.dt760_072.ProvDivImpContColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProvDivImpColl() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.ProvDivImpCollColumn), Me.dt760_072.ProvDivImpCollColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.ProvDivImpCollColumn), value, Me.dt760_072.ProvDivImpCollColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvDivImpColl(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.ProvDivImpCollColumn), Me.dt760_072.ProvDivImpCollColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProvDivImpControl() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.ProvDivImpControlColumn), Me.dt760_072.ProvDivImpControlColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.ProvDivImpControlColumn), value, Me.dt760_072.ProvDivImpControlColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvDivImpControl(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.ProvDivImpControlColumn), Me.dt760_072.ProvDivImpControlColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProvDivImpSott() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.ProvDivImpSottColumn), Me.dt760_072.ProvDivImpSottColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_072.ProvDivImpSottColumn), value, Me.dt760_072.ProvDivImpSottColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvDivImpSott(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_072.ProvDivImpSottColumn), Me.dt760_072.ProvDivImpSottColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
