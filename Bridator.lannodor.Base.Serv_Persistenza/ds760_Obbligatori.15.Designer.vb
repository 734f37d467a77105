Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_027Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property N21() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N21Column), Me.dt760_027.N21Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N21Column), value, Me.dt760_027.N21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N21(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N21Column), Me.dt760_027.N21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N22() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N22Column), Me.dt760_027.N22Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N22Column), value, Me.dt760_027.N22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N22(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N22Column), Me.dt760_027.N22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N23Man() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N23ManColumn), Me.dt760_027.N23ManColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N23ManColumn), value, Me.dt760_027.N23ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N23Man(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N23ManColumn), Me.dt760_027.N23ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N23() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N23Column), Me.dt760_027.N23Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N23Column), value, Me.dt760_027.N23Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N23(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N23Column), Me.dt760_027.N23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N24CFC_RF() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24CFC_RFColumn), Me.dt760_027.N24CFC_RFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N24CFC_RFColumn), value, Me.dt760_027.N24CFC_RFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N24CFC_RF(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24CFC_RFColumn), Me.dt760_027.N24CFC_RFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N24CFC_RG() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24CFC_RGColumn), Me.dt760_027.N24CFC_RGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N24CFC_RGColumn), value, Me.dt760_027.N24CFC_RGColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N24CFC_RG(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24CFC_RGColumn), Me.dt760_027.N24CFC_RGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N24DiCui2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24DiCui2Column), Me.dt760_027.N24DiCui2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N24DiCui2Column), value, Me.dt760_027.N24DiCui2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N24DiCui2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24DiCui2Column), Me.dt760_027.N24DiCui2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N24Esteri() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24EsteriColumn), Me.dt760_027.N24EsteriColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N24EsteriColumn), value, Me.dt760_027.N24EsteriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N24Esteri(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24EsteriColumn), Me.dt760_027.N24EsteriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N24DaRH() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24DaRHColumn), Me.dt760_027.N24DaRHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N24DaRHColumn), value, Me.dt760_027.N24DaRHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N24DaRH(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24DaRHColumn), Me.dt760_027.N24DaRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N24DaRF() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24DaRFColumn), Me.dt760_027.N24DaRFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N24DaRFColumn), value, Me.dt760_027.N24DaRFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N24DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24DaRFColumn), Me.dt760_027.N24DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N24DaRL() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24DaRLColumn), Me.dt760_027.N24DaRLColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N24DaRLColumn), value, Me.dt760_027.N24DaRLColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N24DaRL(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24DaRLColumn), Me.dt760_027.N24DaRLColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N24DaRG() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24DaRGColumn), Me.dt760_027.N24DaRGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N24DaRGColumn), value, Me.dt760_027.N24DaRGColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N24DaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24DaRGColumn), Me.dt760_027.N24DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N24() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24Column), Me.dt760_027.N24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N24Column), value, Me.dt760_027.N24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N24(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N24Column), Me.dt760_027.N24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N25DaRF() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N25DaRFColumn), Me.dt760_027.N25DaRFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N25DaRFColumn), value, Me.dt760_027.N25DaRFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N25DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N25DaRFColumn), Me.dt760_027.N25DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N25DaRG() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N25DaRGColumn), Me.dt760_027.N25DaRGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N25DaRGColumn), value, Me.dt760_027.N25DaRGColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N25DaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N25DaRGColumn), Me.dt760_027.N25DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N25DaRL() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N25DaRLColumn), Me.dt760_027.N25DaRLColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N25DaRLColumn), value, Me.dt760_027.N25DaRLColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N25DaRL(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N25DaRLColumn), Me.dt760_027.N25DaRLColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N25DaRH() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N25DaRHColumn), Me.dt760_027.N25DaRHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N25DaRHColumn), value, Me.dt760_027.N25DaRHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N25DaRH(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N25DaRHColumn), Me.dt760_027.N25DaRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N25AltriCre() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N25AltriCreColumn), Me.dt760_027.N25AltriCreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N25AltriCreColumn), value, Me.dt760_027.N25AltriCreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N25AltriCre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N25AltriCreColumn), Me.dt760_027.N25AltriCreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N25DiCuiAbruzzo() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_027.N25DiCuiAbruzzoColumn), Me.dt760_027.N25DiCuiAbruzzoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N25DiCuiAbruzzoColumn), value, Me.dt760_027.N25DiCuiAbruzzoColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
