Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property PartSottoValCont(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.PartSottoValContColumn), Me.dtBIL_005.PartSottoValContColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PartSottoFair As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.PartSottoFairColumn), Me.dtBIL_005.PartSottoFairColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.PartSottoFairColumn), value, Me.dtBIL_005.PartSottoFairColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PartSottoFair(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.PartSottoFairColumn), Me.dtBIL_005.PartSottoFairColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PartAltreValCont As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.PartAltreValContColumn), Me.dtBIL_005.PartAltreValContColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.PartAltreValContColumn), value, Me.dtBIL_005.PartAltreValContColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PartAltreValCont(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.PartAltreValContColumn), Me.dtBIL_005.PartAltreValContColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PartAltreFair As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.PartAltreFairColumn), Me.dtBIL_005.PartAltreFairColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.PartAltreFairColumn), value, Me.dtBIL_005.PartAltreFairColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PartAltreFair(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.PartAltreFairColumn), Me.dtBIL_005.PartAltreFairColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreContrValCont As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreContrValContColumn), Me.dtBIL_005.CreContrValContColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CreContrValContColumn), value, Me.dtBIL_005.CreContrValContColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreContrValCont(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreContrValContColumn), Me.dtBIL_005.CreContrValContColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreContrFair As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreContrFairColumn), Me.dtBIL_005.CreContrFairColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CreContrFairColumn), value, Me.dtBIL_005.CreContrFairColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreContrFair(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreContrFairColumn), Me.dtBIL_005.CreContrFairColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreCollValCont As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreCollValContColumn), Me.dtBIL_005.CreCollValContColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CreCollValContColumn), value, Me.dtBIL_005.CreCollValContColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreCollValCont(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreCollValContColumn), Me.dtBIL_005.CreCollValContColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreCollFair As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreCollFairColumn), Me.dtBIL_005.CreCollFairColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CreCollFairColumn), value, Me.dtBIL_005.CreCollFairColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreCollFair(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreCollFairColumn), Me.dtBIL_005.CreCollFairColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreCantiValCont As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreCantiValContColumn), Me.dtBIL_005.CreCantiValContColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CreCantiValContColumn), value, Me.dtBIL_005.CreCantiValContColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreCantiValCont(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreCantiValContColumn), Me.dtBIL_005.CreCantiValContColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreCantiFair As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreCantiFairColumn), Me.dtBIL_005.CreCantiFairColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CreCantiFairColumn), value, Me.dtBIL_005.CreCantiFairColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreCantiFair(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreCantiFairColumn), Me.dtBIL_005.CreCantiFairColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreAltriValCont As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreAltriValContColumn), Me.dtBIL_005.CreAltriValContColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CreAltriValContColumn), value, Me.dtBIL_005.CreAltriValContColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreAltriValCont(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreAltriValContColumn), Me.dtBIL_005.CreAltriValContColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreAltriFair As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreAltriFairColumn), Me.dtBIL_005.CreAltriFairColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CreAltriFairColumn), value, Me.dtBIL_005.CreAltriFairColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreAltriFair(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreAltriFairColumn), Me.dtBIL_005.CreAltriFairColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreSottoValCont As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreSottoValContColumn), Me.dtBIL_005.CreSottoValContColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CreSottoValContColumn), value, Me.dtBIL_005.CreSottoValContColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreSottoValCont(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreSottoValContColumn), Me.dtBIL_005.CreSottoValContColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreSottoFair As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreSottoFairColumn), Me.dtBIL_005.CreSottoFairColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CreSottoFairColumn), value, Me.dtBIL_005.CreSottoFairColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreSottoFair(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.CreSottoFairColumn), Me.dtBIL_005.CreSottoFairColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AlTitoliValCont As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.AlTitoliValContColumn), Me.dtBIL_005.AlTitoliValContColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.AlTitoliValContColumn), value, Me.dtBIL_005.AlTitoliValContColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AlTitoliValCont(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.AlTitoliValContColumn), Me.dtBIL_005.AlTitoliValContColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AlTitoliFair As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.AlTitoliFairColumn), Me.dtBIL_005.AlTitoliFairColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.AlTitoliFairColumn), value, Me.dtBIL_005.AlTitoliFairColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AlTitoliFair(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.AlTitoliFairColumn), Me.dtBIL_005.AlTitoliFairColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CommentoValImmoFin As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_005.CommentoValImmoFinColumn), Me.dtBIL_005.CommentoValImmoFinColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CommentoValImmoFinColumn), value, Me.dtBIL_005.CommentoValImmoFinColumn.ColumnName)
            End Set
        End Property
        
        Public Property CommentoImmoFin As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_005.CommentoImmoFinColumn), Me.dtBIL_005.CommentoImmoFinColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CommentoImmoFinColumn), value, Me.dtBIL_005.CommentoImmoFinColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
