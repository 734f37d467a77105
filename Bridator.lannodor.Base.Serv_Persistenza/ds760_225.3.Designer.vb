Partial Public Class ds760_225
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_225Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property SezI_TotErog_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.SezI_TotErog_IresColumn), Me.dt760_225.SezI_TotErog_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX74_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX74_IresColumn), Me.dt760_225.NX74_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.NX74_IresColumn), value, Me.dt760_225.NX74_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX74_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX74_IresColumn), Me.dt760_225.NX74_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX80_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX80_IresColumn), Me.dt760_225.NX80_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.NX80_IresColumn), value, Me.dt760_225.NX80_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX80_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX80_IresColumn), Me.dt760_225.NX80_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX81_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX81_IresColumn), Me.dt760_225.NX81_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.NX81_IresColumn), value, Me.dt760_225.NX81_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX81_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX81_IresColumn), Me.dt760_225.NX81_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX81Det_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX81Det_IresColumn), Me.dt760_225.NX81Det_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.NX81Det_IresColumn), value, Me.dt760_225.NX81Det_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX81Det_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX81Det_IresColumn), Me.dt760_225.NX81Det_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX87_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX87_IresColumn), Me.dt760_225.NX87_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.NX87_IresColumn), value, Me.dt760_225.NX87_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX87_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX87_IresColumn), Me.dt760_225.NX87_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX87Det_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX87Det_IresColumn), Me.dt760_225.NX87Det_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.NX87Det_IresColumn), value, Me.dt760_225.NX87Det_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX87Det_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX87Det_IresColumn), Me.dt760_225.NX87Det_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX94_UniDetCons_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX94_UniDetCons_IresColumn), Me.dt760_225.NX94_UniDetCons_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.NX94_UniDetCons_IresColumn), value, Me.dt760_225.NX94_UniDetCons_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX94_UniDetCons_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX94_UniDetCons_IresColumn), Me.dt760_225.NX94_UniDetCons_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX94_TotUniDet_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX94_TotUniDet_IresColumn), Me.dt760_225.NX94_TotUniDet_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.NX94_TotUniDet_IresColumn), value, Me.dt760_225.NX94_TotUniDet_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX94_TotUniDet_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX94_TotUniDet_IresColumn), Me.dt760_225.NX94_TotUniDet_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX15_DaGN_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX15_DaGN_IresColumn), Me.dt760_225.NX15_DaGN_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.NX15_DaGN_IresColumn), value, Me.dt760_225.NX15_DaGN_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX15_DaGN_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX15_DaGN_IresColumn), Me.dt760_225.NX15_DaGN_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX15_DaGC_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX15_DaGC_IresColumn), Me.dt760_225.NX15_DaGC_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.NX15_DaGC_IresColumn), value, Me.dt760_225.NX15_DaGC_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX15_DaGC_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX15_DaGC_IresColumn), Me.dt760_225.NX15_DaGC_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX15_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX15_IresColumn), Me.dt760_225.NX15_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.NX15_IresColumn), value, Me.dt760_225.NX15_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX15_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX15_IresColumn), Me.dt760_225.NX15_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SezIII_Tot_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.SezIII_Tot_IresColumn), Me.dt760_225.SezIII_Tot_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.SezIII_Tot_IresColumn), value, Me.dt760_225.SezIII_Tot_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SezIII_Tot_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.SezIII_Tot_IresColumn), Me.dt760_225.SezIII_Tot_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX21_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX21_IresColumn), Me.dt760_225.NX21_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.NX21_IresColumn), value, Me.dt760_225.NX21_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX21_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX21_IresColumn), Me.dt760_225.NX21_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX22_DaGN_AllSoc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX22_DaGN_AllSocColumn), Me.dt760_225.NX22_DaGN_AllSocColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.NX22_DaGN_AllSocColumn), value, Me.dt760_225.NX22_DaGN_AllSocColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX22_DaGN_AllSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX22_DaGN_AllSocColumn), Me.dt760_225.NX22_DaGN_AllSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX22_DaGC_AllSoc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX22_DaGC_AllSocColumn), Me.dt760_225.NX22_DaGC_AllSocColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.NX22_DaGC_AllSocColumn), value, Me.dt760_225.NX22_DaGC_AllSocColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX22_DaGC_AllSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX22_DaGC_AllSocColumn), Me.dt760_225.NX22_DaGC_AllSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX22_AllSoc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX22_AllSocColumn), Me.dt760_225.NX22_AllSocColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.NX22_AllSocColumn), value, Me.dt760_225.NX22_AllSocColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX22_AllSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX22_AllSocColumn), Me.dt760_225.NX22_AllSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SezIV_AllSoc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.SezIV_AllSocColumn), Me.dt760_225.SezIV_AllSocColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.SezIV_AllSocColumn), value, Me.dt760_225.SezIV_AllSocColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SezIV_AllSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.SezIV_AllSocColumn), Me.dt760_225.SezIV_AllSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX28_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX28_c1Column), Me.dt760_225.NX28_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_225.NX28_c1Column), value, Me.dt760_225.NX28_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX28_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX28_c1Column), Me.dt760_225.NX28_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
