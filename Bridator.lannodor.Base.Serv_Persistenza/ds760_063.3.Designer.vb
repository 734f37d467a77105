Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_063 
    Inherits DataSetBase

    Partial Public Class _760_063Row
        Inherits DataRowBase
    
        Public Property S165EcceResDaSC() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S165EcceResDaSCColumn), Me.dt760_063.S165EcceResDaSCColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_063.S165EcceResDaSCColumn), value, Me.dt760_063.S165EcceResDaSCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S165EcceResDaSC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S165EcceResDaSCColumn), Me.dt760_063.S165EcceResDaSCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S165CasiPart() As String
            Get
                Return GetFieldString(Me(Me.dt760_063.S165CasiPartColumn), Me.dt760_063.S165CasiPartColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_063.S165CasiPartColumn), value, Me.dt760_063.S165CasiPartColumn.ColumnName)
            End Set
        End Property
        
        Public Property S165TerzoPerPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S165TerzoPerPrecColumn), Me.dt760_063.S165TerzoPerPrecColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_063.S165TerzoPerPrecColumn), value, Me.dt760_063.S165TerzoPerPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S165TerzoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S165TerzoPerPrecColumn), Me.dt760_063.S165TerzoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S165SecPerPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S165SecPerPrecColumn), Me.dt760_063.S165SecPerPrecColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_063.S165SecPerPrecColumn), value, Me.dt760_063.S165SecPerPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S165SecPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S165SecPerPrecColumn), Me.dt760_063.S165SecPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S165PrimoPerPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S165PrimoPerPrecColumn), Me.dt760_063.S165PrimoPerPrecColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_063.S165PrimoPerPrecColumn), value, Me.dt760_063.S165PrimoPerPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S165PrimoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S165PrimoPerPrecColumn), Me.dt760_063.S165PrimoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S165TrustMisto2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S165TrustMisto2Column), Me.dt760_063.S165TrustMisto2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_063.S165TrustMisto2Column), value, Me.dt760_063.S165TrustMisto2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S165TrustMisto2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S165TrustMisto2Column), Me.dt760_063.S165TrustMisto2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S165TrustMisto3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S165TrustMisto3Column), Me.dt760_063.S165TrustMisto3Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_063.S165TrustMisto3Column), value, Me.dt760_063.S165TrustMisto3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S165TrustMisto3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S165TrustMisto3Column), Me.dt760_063.S165TrustMisto3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S165TrustMisto4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S165TrustMisto4Column), Me.dt760_063.S165TrustMisto4Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_063.S165TrustMisto4Column), value, Me.dt760_063.S165TrustMisto4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S165TrustMisto4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S165TrustMisto4Column), Me.dt760_063.S165TrustMisto4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S167EcceResDaSCS1681() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S167EcceResDaSCS1681Column), Me.dt760_063.S167EcceResDaSCS1681Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_063.S167EcceResDaSCS1681Column), value, Me.dt760_063.S167EcceResDaSCS1681Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S167EcceResDaSCS1681(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S167EcceResDaSCS1681Column), Me.dt760_063.S167EcceResDaSCS1681Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S167EcceResDaSCS1682() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S167EcceResDaSCS1682Column), Me.dt760_063.S167EcceResDaSCS1682Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_063.S167EcceResDaSCS1682Column), value, Me.dt760_063.S167EcceResDaSCS1682Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S167EcceResDaSCS1682(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S167EcceResDaSCS1682Column), Me.dt760_063.S167EcceResDaSCS1682Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S167EcceResDaSC() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S167EcceResDaSCColumn), Me.dt760_063.S167EcceResDaSCColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_063.S167EcceResDaSCColumn), value, Me.dt760_063.S167EcceResDaSCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S167EcceResDaSC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S167EcceResDaSCColumn), Me.dt760_063.S167EcceResDaSCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S167TerzoPerPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S167TerzoPerPrecColumn), Me.dt760_063.S167TerzoPerPrecColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_063.S167TerzoPerPrecColumn), value, Me.dt760_063.S167TerzoPerPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S167TerzoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S167TerzoPerPrecColumn), Me.dt760_063.S167TerzoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S167SecPerPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S167SecPerPrecColumn), Me.dt760_063.S167SecPerPrecColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_063.S167SecPerPrecColumn), value, Me.dt760_063.S167SecPerPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S167SecPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S167SecPerPrecColumn), Me.dt760_063.S167SecPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S167PrimoPerPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S167PrimoPerPrecColumn), Me.dt760_063.S167PrimoPerPrecColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_063.S167PrimoPerPrecColumn), value, Me.dt760_063.S167PrimoPerPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S167PrimoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S167PrimoPerPrecColumn), Me.dt760_063.S167PrimoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModS171() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_063.NumModS171Column), Me.dt760_063.NumModS171Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_063.NumModS171Column), value, Me.dt760_063.NumModS171Column.ColumnName)
            End Set
        End Property
        
        Public Property S171TotDetraz() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S171TotDetrazColumn), Me.dt760_063.S171TotDetrazColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_063.S171TotDetrazColumn), value, Me.dt760_063.S171TotDetrazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S171TotDetraz(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S171TotDetrazColumn), Me.dt760_063.S171TotDetrazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S172EcceResDaSCS1731() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S172EcceResDaSCS1731Column), Me.dt760_063.S172EcceResDaSCS1731Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_063.S172EcceResDaSCS1731Column), value, Me.dt760_063.S172EcceResDaSCS1731Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S172EcceResDaSCS1731(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S172EcceResDaSCS1731Column), Me.dt760_063.S172EcceResDaSCS1731Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S172EcceResDaSC() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S172EcceResDaSCColumn), Me.dt760_063.S172EcceResDaSCColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_063.S172EcceResDaSCColumn), value, Me.dt760_063.S172EcceResDaSCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S172EcceResDaSC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S172EcceResDaSCColumn), Me.dt760_063.S172EcceResDaSCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S172EcceResDaSCS1733() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S172EcceResDaSCS1733Column), Me.dt760_063.S172EcceResDaSCS1733Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_063.S172EcceResDaSCS1733Column), value, Me.dt760_063.S172EcceResDaSCS1733Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S172EcceResDaSCS1733(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_063.S172EcceResDaSCS1733Column), Me.dt760_063.S172EcceResDaSCS1733Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
