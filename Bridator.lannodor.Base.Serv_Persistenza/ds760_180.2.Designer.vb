Partial Public Class ds760_180
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_180Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.ChiaveMovColumn), Me.dt760_180.ChiaveMovColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.ChiaveMovColumn), value, Me.dt760_180.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z1_CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z1_CodFisColumn), Me.dt760_180.Z1_CodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z1_CodFisColumn), value, Me.dt760_180.Z1_CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z1_EveEcc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_180.Z1_EveEccColumn), Me.dt760_180.Z1_EveEccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z1_EveEccColumn), value, Me.dt760_180.Z1_EveEccColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z2_Causale() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z2_CausaleColumn), Me.dt760_180.Z2_CausaleColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z2_CausaleColumn), value, Me.dt760_180.Z2_CausaleColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z2_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z2_SommeColumn), Me.dt760_180.Z2_SommeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z2_SommeColumn), value, Me.dt760_180.Z2_SommeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z2_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z2_SommeColumn), Me.dt760_180.Z2_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z2_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z2_AliColumn), Me.dt760_180.Z2_AliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z2_AliColumn), value, Me.dt760_180.Z2_AliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z2_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z2_AliColumn), Me.dt760_180.Z2_AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z2_Riten() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z2_RitenColumn), Me.dt760_180.Z2_RitenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z2_RitenColumn), value, Me.dt760_180.Z2_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z2_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z2_RitenColumn), Me.dt760_180.Z2_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z3_Causale() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z3_CausaleColumn), Me.dt760_180.Z3_CausaleColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z3_CausaleColumn), value, Me.dt760_180.Z3_CausaleColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z3_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z3_SommeColumn), Me.dt760_180.Z3_SommeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z3_SommeColumn), value, Me.dt760_180.Z3_SommeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z3_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z3_SommeColumn), Me.dt760_180.Z3_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z3_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z3_AliColumn), Me.dt760_180.Z3_AliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z3_AliColumn), value, Me.dt760_180.Z3_AliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z3_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z3_AliColumn), Me.dt760_180.Z3_AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z3_Riten() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z3_RitenColumn), Me.dt760_180.Z3_RitenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z3_RitenColumn), value, Me.dt760_180.Z3_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z3_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z3_RitenColumn), Me.dt760_180.Z3_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z4_Causale() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z4_CausaleColumn), Me.dt760_180.Z4_CausaleColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z4_CausaleColumn), value, Me.dt760_180.Z4_CausaleColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z4_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z4_SommeColumn), Me.dt760_180.Z4_SommeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z4_SommeColumn), value, Me.dt760_180.Z4_SommeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z4_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z4_SommeColumn), Me.dt760_180.Z4_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z4_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z4_AliColumn), Me.dt760_180.Z4_AliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z4_AliColumn), value, Me.dt760_180.Z4_AliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z4_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z4_AliColumn), Me.dt760_180.Z4_AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z4_Riten() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z4_RitenColumn), Me.dt760_180.Z4_RitenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z4_RitenColumn), value, Me.dt760_180.Z4_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z4_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z4_RitenColumn), Me.dt760_180.Z4_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z5_Causale() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z5_CausaleColumn), Me.dt760_180.Z5_CausaleColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z5_CausaleColumn), value, Me.dt760_180.Z5_CausaleColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z5_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z5_SommeColumn), Me.dt760_180.Z5_SommeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z5_SommeColumn), value, Me.dt760_180.Z5_SommeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z5_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z5_SommeColumn), Me.dt760_180.Z5_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z5_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z5_AliColumn), Me.dt760_180.Z5_AliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z5_AliColumn), value, Me.dt760_180.Z5_AliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z5_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z5_AliColumn), Me.dt760_180.Z5_AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z5_Riten() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z5_RitenColumn), Me.dt760_180.Z5_RitenColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z5_RitenColumn), value, Me.dt760_180.Z5_RitenColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z5_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z5_RitenColumn), Me.dt760_180.Z5_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z6_Causale() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z6_CausaleColumn), Me.dt760_180.Z6_CausaleColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z6_CausaleColumn), value, Me.dt760_180.Z6_CausaleColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z6_Somme() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z6_SommeColumn), Me.dt760_180.Z6_SommeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z6_SommeColumn), value, Me.dt760_180.Z6_SommeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z6_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z6_SommeColumn), Me.dt760_180.Z6_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z6_Ali() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z6_AliColumn), Me.dt760_180.Z6_AliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z6_AliColumn), value, Me.dt760_180.Z6_AliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z6_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z6_AliColumn), Me.dt760_180.Z6_AliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
