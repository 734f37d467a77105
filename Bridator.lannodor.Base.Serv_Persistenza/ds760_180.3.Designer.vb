Partial Public Class ds760_180
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_180Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Z6_Riten() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z6_RitenColumn), Me.dt760_180.Z6_RitenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z6_RitenColumn), Value, Me.dt760_180.Z6_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z6_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z6_RitenColumn), Me.dt760_180.Z6_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z7_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z7_SommeColumn), Me.dt760_180.Z7_SommeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z7_SommeColumn), Value, Me.dt760_180.Z7_SommeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z7_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z7_SommeColumn), Me.dt760_180.Z7_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z7_Riten() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z7_RitenColumn), Me.dt760_180.Z7_RitenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z7_RitenColumn), Value, Me.dt760_180.Z7_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z7_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z7_RitenColumn), Me.dt760_180.Z7_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z7_SommeAosta() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z7_SommeAostaColumn), Me.dt760_180.Z7_SommeAostaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z7_SommeAostaColumn), Value, Me.dt760_180.Z7_SommeAostaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z7_SommeAosta(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z7_SommeAostaColumn), Me.dt760_180.Z7_SommeAostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z7_RitenAosta() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z7_RitenAostaColumn), Me.dt760_180.Z7_RitenAostaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z7_RitenAostaColumn), Value, Me.dt760_180.Z7_RitenAostaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z7_RitenAosta(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z7_RitenAostaColumn), Me.dt760_180.Z7_RitenAostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z8_TotAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z8_TotAccColumn), Me.dt760_180.Z8_TotAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z8_TotAccColumn), Value, Me.dt760_180.Z8_TotAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z8_TotAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z8_TotAccColumn), Me.dt760_180.Z8_TotAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z8_ImpCre() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z8_ImpCreColumn), Me.dt760_180.Z8_ImpCreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z8_ImpCreColumn), Value, Me.dt760_180.Z8_ImpCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z8_ImpCre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z8_ImpCreColumn), Me.dt760_180.Z8_ImpCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z8_Vers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z8_VersColumn), Me.dt760_180.Z8_VersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z8_VersColumn), Value, Me.dt760_180.Z8_VersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z8_Vers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z8_VersColumn), Me.dt760_180.Z8_VersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z8_TotAcc_Aosta() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z8_TotAcc_AostaColumn), Me.dt760_180.Z8_TotAcc_AostaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z8_TotAcc_AostaColumn), Value, Me.dt760_180.Z8_TotAcc_AostaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z8_TotAcc_Aosta(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z8_TotAcc_AostaColumn), Me.dt760_180.Z8_TotAcc_AostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z8_ImpCre_Aosta() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z8_ImpCre_AostaColumn), Me.dt760_180.Z8_ImpCre_AostaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z8_ImpCre_AostaColumn), Value, Me.dt760_180.Z8_ImpCre_AostaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z8_ImpCre_Aosta(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z8_ImpCre_AostaColumn), Me.dt760_180.Z8_ImpCre_AostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z8_Vers_Aosta() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z8_Vers_AostaColumn), Me.dt760_180.Z8_Vers_AostaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z8_Vers_AostaColumn), Value, Me.dt760_180.Z8_Vers_AostaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z8_Vers_Aosta(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z8_Vers_AostaColumn), Me.dt760_180.Z8_Vers_AostaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z9_Causale() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z9_CausaleColumn), Me.dt760_180.Z9_CausaleColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z9_CausaleColumn), Value, Me.dt760_180.Z9_CausaleColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z9_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z9_SommeColumn), Me.dt760_180.Z9_SommeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z9_SommeColumn), Value, Me.dt760_180.Z9_SommeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z9_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z9_SommeColumn), Me.dt760_180.Z9_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z9_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z9_AliColumn), Me.dt760_180.Z9_AliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z9_AliColumn), Value, Me.dt760_180.Z9_AliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z9_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z9_AliColumn), Me.dt760_180.Z9_AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z9_Riten() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z9_RitenColumn), Me.dt760_180.Z9_RitenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z9_RitenColumn), Value, Me.dt760_180.Z9_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z9_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z9_RitenColumn), Me.dt760_180.Z9_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z10_Causale() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z10_CausaleColumn), Me.dt760_180.Z10_CausaleColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z10_CausaleColumn), Value, Me.dt760_180.Z10_CausaleColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z10_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z10_SommeColumn), Me.dt760_180.Z10_SommeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z10_SommeColumn), Value, Me.dt760_180.Z10_SommeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z10_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z10_SommeColumn), Me.dt760_180.Z10_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z10_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z10_AliColumn), Me.dt760_180.Z10_AliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z10_AliColumn), Value, Me.dt760_180.Z10_AliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z10_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z10_AliColumn), Me.dt760_180.Z10_AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z10_Riten() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z10_RitenColumn), Me.dt760_180.Z10_RitenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z10_RitenColumn), Value, Me.dt760_180.Z10_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z10_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z10_RitenColumn), Me.dt760_180.Z10_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
