Partial Public Class ds760_289
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_289Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_289 As _760_289DataTable
        
        Public Property NE3_EccImpEstPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE3_EccImpEstPrecColumn), Me.dt760_289.NE3_EccImpEstPrecColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE3_EccImpEstPrecColumn), value, Me.dt760_289.NE3_EccImpEstPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE3_EccImpEstPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE3_EccImpEstPrecColumn), Me.dt760_289.NE3_EccImpEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE3_CrEccEstPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE3_CrEccEstPrecColumn), Me.dt760_289.NE3_CrEccEstPrecColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE3_CrEccEstPrecColumn), value, Me.dt760_289.NE3_CrEccEstPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE3_CrEccEstPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE3_CrEccEstPrecColumn), Me.dt760_289.NE3_CrEccEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE3_EccImpNazRes() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE3_EccImpNazResColumn), Me.dt760_289.NE3_EccImpNazResColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE3_EccImpNazResColumn), value, Me.dt760_289.NE3_EccImpNazResColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE3_EccImpNazRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE3_EccImpNazResColumn), Me.dt760_289.NE3_EccImpNazResColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE3_EccImpEstRes() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE3_EccImpEstResColumn), Me.dt760_289.NE3_EccImpEstResColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE3_EccImpEstResColumn), value, Me.dt760_289.NE3_EccImpEstResColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE3_EccImpEstRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE3_EccImpEstResColumn), Me.dt760_289.NE3_EccImpEstResColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE3_Debito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE3_DebitoColumn), Me.dt760_289.NE3_DebitoColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE3_DebitoColumn), value, Me.dt760_289.NE3_DebitoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE3_Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE3_DebitoColumn), Me.dt760_289.NE3_DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE3_CreInd() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_289.NE3_CreIndColumn), Me.dt760_289.NE3_CreIndColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE3_CreIndColumn), value, Me.dt760_289.NE3_CreIndColumn.ColumnName)
            End Set
        End Property
        
        Public Property NE4_CodEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_289.NE4_CodEstColumn), Me.dt760_289.NE4_CodEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE4_CodEstColumn), value, Me.dt760_289.NE4_CodEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property NE4_Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_289.NE4_AnnoColumn), Me.dt760_289.NE4_AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE4_AnnoColumn), value, Me.dt760_289.NE4_AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property NE4_ReddEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_ReddEstColumn), Me.dt760_289.NE4_ReddEstColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE4_ReddEstColumn), value, Me.dt760_289.NE4_ReddEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE4_ReddEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_ReddEstColumn), Me.dt760_289.NE4_ReddEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE4_ImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_ImpEstColumn), Me.dt760_289.NE4_ImpEstColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE4_ImpEstColumn), value, Me.dt760_289.NE4_ImpEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE4_ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_ImpEstColumn), Me.dt760_289.NE4_ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE4_ReddComp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_ReddCompColumn), Me.dt760_289.NE4_ReddCompColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE4_ReddCompColumn), value, Me.dt760_289.NE4_ReddCompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE4_ReddComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_ReddCompColumn), Me.dt760_289.NE4_ReddCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE4_CrArt165() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_CrArt165Column), Me.dt760_289.NE4_CrArt165Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE4_CrArt165Column), value, Me.dt760_289.NE4_CrArt165Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE4_CrArt165(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_CrArt165Column), Me.dt760_289.NE4_CrArt165Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE4_ImpLorda() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_ImpLordaColumn), Me.dt760_289.NE4_ImpLordaColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE4_ImpLordaColumn), value, Me.dt760_289.NE4_ImpLordaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE4_ImpLorda(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_ImpLordaColumn), Me.dt760_289.NE4_ImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE4_Aliquota() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_289.NE4_AliquotaColumn), Me.dt760_289.NE4_AliquotaColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE4_AliquotaColumn), value, Me.dt760_289.NE4_AliquotaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE4_Aliquota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_289.NE4_AliquotaColumn), Me.dt760_289.NE4_AliquotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE4_EccImpNaz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_EccImpNazColumn), Me.dt760_289.NE4_EccImpNazColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE4_EccImpNazColumn), value, Me.dt760_289.NE4_EccImpNazColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE4_EccImpNaz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_EccImpNazColumn), Me.dt760_289.NE4_EccImpNazColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE4_EccImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_EccImpEstColumn), Me.dt760_289.NE4_EccImpEstColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE4_EccImpEstColumn), value, Me.dt760_289.NE4_EccImpEstColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE4_EccImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_EccImpEstColumn), Me.dt760_289.NE4_EccImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE4_EccImpNazPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_EccImpNazPrecColumn), Me.dt760_289.NE4_EccImpNazPrecColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE4_EccImpNazPrecColumn), value, Me.dt760_289.NE4_EccImpNazPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE4_EccImpNazPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_EccImpNazPrecColumn), Me.dt760_289.NE4_EccImpNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE4_EccImpNazNeg() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_EccImpNazNegColumn), Me.dt760_289.NE4_EccImpNazNegColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE4_EccImpNazNegColumn), value, Me.dt760_289.NE4_EccImpNazNegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE4_EccImpNazNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_EccImpNazNegColumn), Me.dt760_289.NE4_EccImpNazNegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NE4_CrEccNazPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_CrEccNazPrecColumn), Me.dt760_289.NE4_CrEccNazPrecColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NE4_CrEccNazPrecColumn), value, Me.dt760_289.NE4_CrEccNazPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NE4_CrEccNazPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NE4_CrEccNazPrecColumn), Me.dt760_289.NE4_CrEccNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
