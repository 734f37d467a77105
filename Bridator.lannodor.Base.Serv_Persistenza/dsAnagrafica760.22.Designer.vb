Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_100 As _760_100DataTable
        
        Public Property NumS_OPSezIII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_OPSezIIIColumn), Me.dt760_100.NumS_OPSezIIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_OPSezIIIColumn), value, Me.dt760_100.NumS_OPSezIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_U() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_UColumn), Me.dt760_100.NumS_UColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_UColumn), value, Me.dt760_100.NumS_UColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_USezI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_USezIColumn), Me.dt760_100.NumS_USezIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_USezIColumn), value, Me.dt760_100.NumS_USezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_USezIV_TitEff() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_USezIV_TitEffColumn), Me.dt760_100.NumS_USezIV_TitEffColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_USezIV_TitEffColumn), value, Me.dt760_100.NumS_USezIV_TitEffColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_USezIV_Cumulo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_USezIV_CumuloColumn), Me.dt760_100.NumS_USezIV_CumuloColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_USezIV_CumuloColumn), value, Me.dt760_100.NumS_USezIV_CumuloColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_USezVIA() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_USezVIAColumn), Me.dt760_100.NumS_USezVIAColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_USezVIAColumn), value, Me.dt760_100.NumS_USezVIAColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_USezVIB() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_USezVIBColumn), Me.dt760_100.NumS_USezVIBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_USezVIBColumn), value, Me.dt760_100.NumS_USezVIBColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_USezVIC_3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_USezVIC_3Column), Me.dt760_100.NumS_USezVIC_3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_USezVIC_3Column), value, Me.dt760_100.NumS_USezVIC_3Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_USezVIC_4() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_USezVIC_4Column), Me.dt760_100.NumS_USezVIC_4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_USezVIC_4Column), value, Me.dt760_100.NumS_USezVIC_4Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_USezVIC_5() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_USezVIC_5Column), Me.dt760_100.NumS_USezVIC_5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_USezVIC_5Column), value, Me.dt760_100.NumS_USezVIC_5Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_K() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_KColumn), Me.dt760_100.NumS_KColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_KColumn), value, Me.dt760_100.NumS_KColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_K1() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_K1Column), Me.dt760_100.NumS_K1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_K1Column), value, Me.dt760_100.NumS_K1Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_K2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_K2Column), Me.dt760_100.NumS_K2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_K2Column), value, Me.dt760_100.NumS_K2Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_K3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_K3Column), Me.dt760_100.NumS_K3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_K3Column), value, Me.dt760_100.NumS_K3Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_K5() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_K5Column), Me.dt760_100.NumS_K5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_K5Column), value, Me.dt760_100.NumS_K5Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_Z() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_ZColumn), Me.dt760_100.NumS_ZColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_ZColumn), value, Me.dt760_100.NumS_ZColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_Irap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_IrapColumn), Me.dt760_100.NumS_IrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_IrapColumn), value, Me.dt760_100.NumS_IrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_Irap_SezV() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_Irap_SezVColumn), Me.dt760_100.NumS_Irap_SezVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_Irap_SezVColumn), value, Me.dt760_100.NumS_Irap_SezVColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_IrapIR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_IrapIRColumn), Me.dt760_100.NumS_IrapIRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_IrapIRColumn), value, Me.dt760_100.NumS_IrapIRColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_IrapIS() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_IrapISColumn), Me.dt760_100.NumS_IrapISColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_IrapISColumn), value, Me.dt760_100.NumS_IrapISColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_AC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_ACColumn), Me.dt760_100.NumS_ACColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_ACColumn), value, Me.dt760_100.NumS_ACColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_FC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_FCColumn), Me.dt760_100.NumS_FCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_FCColumn), value, Me.dt760_100.NumS_FCColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_DI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_DIColumn), Me.dt760_100.NumS_DIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_DIColumn), value, Me.dt760_100.NumS_DIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_TR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_TRColumn), Me.dt760_100.NumS_TRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_TRColumn), value, Me.dt760_100.NumS_TRColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_CE() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_CEColumn), Me.dt760_100.NumS_CEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_CEColumn), value, Me.dt760_100.NumS_CEColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_CESezI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_CESezIColumn), Me.dt760_100.NumS_CESezIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_CESezIColumn), value, Me.dt760_100.NumS_CESezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_CESezI_B() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_CESezI_BColumn), Me.dt760_100.NumS_CESezI_BColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_CESezI_BColumn), value, Me.dt760_100.NumS_CESezI_BColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_CESezII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_CESezIIColumn), Me.dt760_100.NumS_CESezIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_CESezIIColumn), value, Me.dt760_100.NumS_CESezIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_CESezII_B() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_CESezII_BColumn), Me.dt760_100.NumS_CESezII_BColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_100.NumS_CESezII_BColumn), value, Me.dt760_100.NumS_CESezII_BColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
