Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property N22DaEC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N22DaECColumn), Me.dt760_029.N22DaECColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N22DaECColumn), value, Me.dt760_029.N22DaECColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N22DaEC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N22DaECColumn), Me.dt760_029.N22DaECColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N22DaRS462() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N22DaRS462Column), Me.dt760_029.N22DaRS462Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N22DaRS462Column), value, Me.dt760_029.N22DaRS462Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N22DaRS462(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N22DaRS462Column), Me.dt760_029.N22DaRS462Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N22DaRF68c9() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N22DaRF68c9Column), Me.dt760_029.N22DaRF68c9Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N22DaRF68c9Column), value, Me.dt760_029.N22DaRF68c9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N22DaRF68c9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N22DaRF68c9Column), Me.dt760_029.N22DaRF68c9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N22DaRL4c10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N22DaRL4c10Column), Me.dt760_029.N22DaRL4c10Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N22DaRL4c10Column), value, Me.dt760_029.N22DaRL4c10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N22DaRL4c10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N22DaRL4c10Column), Me.dt760_029.N22DaRL4c10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N22Recupero() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N22RecuperoColumn), Me.dt760_029.N22RecuperoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N22RecuperoColumn), value, Me.dt760_029.N22RecuperoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N22Recupero(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N22RecuperoColumn), Me.dt760_029.N22RecuperoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N22CreRis() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N22CreRisColumn), Me.dt760_029.N22CreRisColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N22CreRisColumn), value, Me.dt760_029.N22CreRisColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N22CreRis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N22CreRisColumn), Me.dt760_029.N22CreRisColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N22() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N22Column), Me.dt760_029.N22Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N22Column), value, Me.dt760_029.N22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N22Column), Me.dt760_029.N22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N23DaRK() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23DaRKColumn), Me.dt760_029.N23DaRKColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N23DaRKColumn), value, Me.dt760_029.N23DaRKColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N23DaRK(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23DaRKColumn), Me.dt760_029.N23DaRKColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N23DaTR() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23DaTRColumn), Me.dt760_029.N23DaTRColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N23DaTRColumn), value, Me.dt760_029.N23DaTRColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N23DaTR(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23DaTRColumn), Me.dt760_029.N23DaTRColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N23ImpRat() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23ImpRatColumn), Me.dt760_029.N23ImpRatColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N23ImpRatColumn), value, Me.dt760_029.N23ImpRatColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N23ImpRat(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23ImpRatColumn), Me.dt760_029.N23ImpRatColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N23Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_029.N23FlagColumn), Me.dt760_029.N23FlagColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_029.N23FlagColumn), value, Me.dt760_029.N23FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property N23Ecc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23EccColumn), Me.dt760_029.N23EccColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N23EccColumn), value, Me.dt760_029.N23EccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N23Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23EccColumn), Me.dt760_029.N23EccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N23() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23Column), Me.dt760_029.N23Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N23Column), value, Me.dt760_029.N23Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N23Column), Me.dt760_029.N23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N24Column), Me.dt760_029.N24Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N24Column), value, Me.dt760_029.N24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N24Column), Me.dt760_029.N24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N25() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N25Column), Me.dt760_029.N25Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N25Column), value, Me.dt760_029.N25Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.N25Column), Me.dt760_029.N25Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosQI() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.ImpSosQIColumn), Me.dt760_029.ImpSosQIColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.ImpSosQIColumn), value, Me.dt760_029.ImpSosQIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosQI(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.ImpSosQIColumn), Me.dt760_029.ImpSosQIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreIrpegQ7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.CreIrpegQ7Column), Me.dt760_029.CreIrpegQ7Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.CreIrpegQ7Column), value, Me.dt760_029.CreIrpegQ7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreIrpegQ7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.CreIrpegQ7Column), Me.dt760_029.CreIrpegQ7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccIrpegQ7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.EccIrpegQ7Column), Me.dt760_029.EccIrpegQ7Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.EccIrpegQ7Column), value, Me.dt760_029.EccIrpegQ7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccIrpegQ7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.EccIrpegQ7Column), Me.dt760_029.EccIrpegQ7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43Reddito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43RedditoColumn), Me.dt760_029.Q43RedditoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.Q43RedditoColumn), value, Me.dt760_029.Q43RedditoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_029.Q43RedditoColumn), Me.dt760_029.Q43RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
