Option Strict Off
Option Explicit On

Partial Public Class ds760_109
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_109Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property T96c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T96c4Column), Me.dt760_109.T96c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T96c4Column), value, Me.dt760_109.T96c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T96c4(ByVal bolNegative as Boolean) as Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T96c4Column), Me.dt760_109.T96c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T96c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T96c5Column), Me.dt760_109.T96c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T96c5Column), value, Me.dt760_109.T96c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T96c5(ByVal bolNegative as Boolean) as Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T96c5Column), Me.dt760_109.T96c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T103EccImpSost() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T103EccImpSostColumn), Me.dt760_109.T103EccImpSostColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T103EccImpSostColumn), value, Me.dt760_109.T103EccImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T103EccImpSost(ByVal bolNegative as Boolean) as Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T103EccImpSostColumn), Me.dt760_109.T103EccImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T103c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T103c1Column), Me.dt760_109.T103c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T103c1Column), value, Me.dt760_109.T103c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T103c1(ByVal bolNegative as Boolean) as Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T103c1Column), Me.dt760_109.T103c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T103c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T103c2Column), Me.dt760_109.T103c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T103c2Column), value, Me.dt760_109.T103c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T103c2(ByVal bolNegative as Boolean) as Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T103c2Column), Me.dt760_109.T103c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T104() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T104Column), Me.dt760_109.T104Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T104Column), value, Me.dt760_109.T104Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T104(ByVal bolNegative as Boolean) as Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T104Column), Me.dt760_109.T104Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T104Trust() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T104TrustColumn), Me.dt760_109.T104TrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T104TrustColumn), value, Me.dt760_109.T104TrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T104Trust(ByVal bolNegative as Boolean) as Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T104TrustColumn), Me.dt760_109.T104TrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModPartR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_109.NumModPartRColumn), Me.dt760_109.NumModPartRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.NumModPartRColumn), value, Me.dt760_109.NumModPartRColumn.ColumnName)
            End Set
        End Property
        
        Public Property RataI_IS() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataI_ISColumn), Me.dt760_109.RataI_ISColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.RataI_ISColumn), value, Me.dt760_109.RataI_ISColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataI_IS(ByVal bolNegative as Boolean) as Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataI_ISColumn), Me.dt760_109.RataI_ISColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotImpDaVers() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.TotImpDaVersColumn), Me.dt760_109.TotImpDaVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.TotImpDaVersColumn), value, Me.dt760_109.TotImpDaVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotImpDaVers(ByVal bolNegative as Boolean) as Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.TotImpDaVersColumn), Me.dt760_109.TotImpDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_109.ProvenienzaColumn), Me.dt760_109.ProvenienzaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.ProvenienzaColumn), value, Me.dt760_109.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        Public Property RataII_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataII_2Column), Me.dt760_109.RataII_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.RataII_2Column), value, Me.dt760_109.RataII_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataII_2(ByVal bolNegative as Boolean) as Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataII_2Column), Me.dt760_109.RataII_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RataIII_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataIII_2Column), Me.dt760_109.RataIII_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.RataIII_2Column), value, Me.dt760_109.RataIII_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIII_2(ByVal bolNegative as Boolean) as Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataIII_2Column), Me.dt760_109.RataIII_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RataI_IS_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataI_IS_2Column), Me.dt760_109.RataI_IS_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.RataI_IS_2Column), value, Me.dt760_109.RataI_IS_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataI_IS_2(ByVal bolNegative as Boolean) as Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataI_IS_2Column), Me.dt760_109.RataI_IS_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RataII_2_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataII_2_2Column), Me.dt760_109.RataII_2_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.RataII_2_2Column), value, Me.dt760_109.RataII_2_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataII_2_2(ByVal bolNegative as Boolean) as Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataII_2_2Column), Me.dt760_109.RataII_2_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RataIII_2_2() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataIII_2_2Column), Me.dt760_109.RataIII_2_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.RataIII_2_2Column), value, Me.dt760_109.RataIII_2_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIII_2_2(ByVal bolNegative as Boolean) as Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataIII_2_2Column), Me.dt760_109.RataIII_2_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModCrypto() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_109.NumModCryptoColumn), Me.dt760_109.NumModCryptoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.NumModCryptoColumn), value, Me.dt760_109.NumModCryptoColumn.ColumnName)
            End Set
        End Property
        
        Public Property TotImpDaVers_VIII() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.TotImpDaVers_VIIIColumn), Me.dt760_109.TotImpDaVers_VIIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.TotImpDaVers_VIIIColumn), value, Me.dt760_109.TotImpDaVers_VIIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotImpDaVers_VIII(ByVal bolNegative as Boolean) as Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.TotImpDaVers_VIIIColumn), Me.dt760_109.TotImpDaVers_VIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RataI_IS_VIII() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataI_IS_VIIIColumn), Me.dt760_109.RataI_IS_VIIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.RataI_IS_VIIIColumn), value, Me.dt760_109.RataI_IS_VIIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataI_IS_VIII(ByVal bolNegative as Boolean) as Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataI_IS_VIIIColumn), Me.dt760_109.RataI_IS_VIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RataII_2_VIII() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataII_2_VIIIColumn), Me.dt760_109.RataII_2_VIIIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.RataII_2_VIIIColumn), value, Me.dt760_109.RataII_2_VIIIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataII_2_VIII(ByVal bolNegative as Boolean) as Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_109.RataII_2_VIIIColumn), Me.dt760_109.RataII_2_VIIIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
