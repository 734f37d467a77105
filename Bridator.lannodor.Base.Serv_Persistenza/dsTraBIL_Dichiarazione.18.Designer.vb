Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_006Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property RiepAltreIIIAVI9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVI9Column), Me.dtBIL_006.RiepAltreIIIAVI9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.RiepAltreIIIAVI9Column), value, Me.dtBIL_006.RiepAltreIIIAVI9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RiepAltreIIIAVI9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVI9Column), Me.dtBIL_006.RiepAltreIIIAVI9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property OrigineAVI10() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.OrigineAVI10Column), Me.dtBIL_006.OrigineAVI10Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_006.OrigineAVI10Column), value, Me.dtBIL_006.OrigineAVI10Column.ColumnName)
            End Set
        End Property
        
        Public Property PossibAVI10() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.PossibAVI10Column), Me.dtBIL_006.PossibAVI10Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_006.PossibAVI10Column), value, Me.dtBIL_006.PossibAVI10Column.ColumnName)
            End Set
        End Property
        
        Public Property QuotaAVI10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.QuotaAVI10Column), Me.dtBIL_006.QuotaAVI10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.QuotaAVI10Column), value, Me.dtBIL_006.QuotaAVI10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QuotaAVI10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.QuotaAVI10Column), Me.dtBIL_006.QuotaAVI10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RiepCopPerdAVI10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAVI10Column), Me.dtBIL_006.RiepCopPerdAVI10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.RiepCopPerdAVI10Column), value, Me.dtBIL_006.RiepCopPerdAVI10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RiepCopPerdAVI10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAVI10Column), Me.dtBIL_006.RiepCopPerdAVI10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RiepCopPerdIAVI10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAVI10Column), Me.dtBIL_006.RiepCopPerdIAVI10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.RiepCopPerdIAVI10Column), value, Me.dtBIL_006.RiepCopPerdIAVI10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RiepCopPerdIAVI10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAVI10Column), Me.dtBIL_006.RiepCopPerdIAVI10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RiepCopPerdIIAVI10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAVI10Column), Me.dtBIL_006.RiepCopPerdIIAVI10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.RiepCopPerdIIAVI10Column), value, Me.dtBIL_006.RiepCopPerdIIAVI10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RiepCopPerdIIAVI10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAVI10Column), Me.dtBIL_006.RiepCopPerdIIAVI10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RiepCopPerdIIIAVI10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAVI10Column), Me.dtBIL_006.RiepCopPerdIIIAVI10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.RiepCopPerdIIIAVI10Column), value, Me.dtBIL_006.RiepCopPerdIIIAVI10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RiepCopPerdIIIAVI10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAVI10Column), Me.dtBIL_006.RiepCopPerdIIIAVI10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RiepAltreAVI10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreAVI10Column), Me.dtBIL_006.RiepAltreAVI10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.RiepAltreAVI10Column), value, Me.dtBIL_006.RiepAltreAVI10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RiepAltreAVI10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreAVI10Column), Me.dtBIL_006.RiepAltreAVI10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RiepAltreIAVI10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVI10Column), Me.dtBIL_006.RiepAltreIAVI10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.RiepAltreIAVI10Column), value, Me.dtBIL_006.RiepAltreIAVI10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RiepAltreIAVI10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVI10Column), Me.dtBIL_006.RiepAltreIAVI10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RiepAltreIIAVI10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVI10Column), Me.dtBIL_006.RiepAltreIIAVI10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.RiepAltreIIAVI10Column), value, Me.dtBIL_006.RiepAltreIIAVI10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RiepAltreIIAVI10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVI10Column), Me.dtBIL_006.RiepAltreIIAVI10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RiepAltreIIIAVI10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVI10Column), Me.dtBIL_006.RiepAltreIIIAVI10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.RiepAltreIIIAVI10Column), value, Me.dtBIL_006.RiepAltreIIIAVI10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RiepAltreIIIAVI10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVI10Column), Me.dtBIL_006.RiepAltreIIIAVI10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property OrigineAVI11() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.OrigineAVI11Column), Me.dtBIL_006.OrigineAVI11Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_006.OrigineAVI11Column), value, Me.dtBIL_006.OrigineAVI11Column.ColumnName)
            End Set
        End Property
        
        Public Property PossibAVI11() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_006.PossibAVI11Column), Me.dtBIL_006.PossibAVI11Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dtBIL_006.PossibAVI11Column), value, Me.dtBIL_006.PossibAVI11Column.ColumnName)
            End Set
        End Property
        
        Public Property QuotaAVI11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.QuotaAVI11Column), Me.dtBIL_006.QuotaAVI11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.QuotaAVI11Column), value, Me.dtBIL_006.QuotaAVI11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QuotaAVI11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.QuotaAVI11Column), Me.dtBIL_006.QuotaAVI11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RiepCopPerdAVI11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAVI11Column), Me.dtBIL_006.RiepCopPerdAVI11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.RiepCopPerdAVI11Column), value, Me.dtBIL_006.RiepCopPerdAVI11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RiepCopPerdAVI11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAVI11Column), Me.dtBIL_006.RiepCopPerdAVI11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RiepCopPerdIAVI11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAVI11Column), Me.dtBIL_006.RiepCopPerdIAVI11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.RiepCopPerdIAVI11Column), value, Me.dtBIL_006.RiepCopPerdIAVI11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RiepCopPerdIAVI11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAVI11Column), Me.dtBIL_006.RiepCopPerdIAVI11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RiepCopPerdIIAVI11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAVI11Column), Me.dtBIL_006.RiepCopPerdIIAVI11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dtBIL_006.RiepCopPerdIIAVI11Column), value, Me.dtBIL_006.RiepCopPerdIIAVI11Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
