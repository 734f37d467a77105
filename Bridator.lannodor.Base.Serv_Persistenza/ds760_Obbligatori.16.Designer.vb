Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_027Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property N26H() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26HColumn), Me.dt760_027.N26HColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N26HColumn), [value], Me.dt760_027.N26HColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N26H(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26HColumn), Me.dt760_027.N26HColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N26E() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26EColumn), Me.dt760_027.N26EColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N26EColumn), [value], Me.dt760_027.N26EColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N26E(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26EColumn), Me.dt760_027.N26EColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N26L() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26LColumn), Me.dt760_027.N26LColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N26LColumn), [value], Me.dt760_027.N26LColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N26L(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26LColumn), Me.dt760_027.N26LColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N26UNIRE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26UNIREColumn), Me.dt760_027.N26UNIREColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N26UNIREColumn), [value], Me.dt760_027.N26UNIREColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N26UNIRE(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26UNIREColumn), Me.dt760_027.N26UNIREColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N26DaRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRFColumn), Me.dt760_027.N26DaRFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N26DaRFColumn), [value], Me.dt760_027.N26DaRFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N26DaRF(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRFColumn), Me.dt760_027.N26DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N26DaRG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRGColumn), Me.dt760_027.N26DaRGColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N26DaRGColumn), [value], Me.dt760_027.N26DaRGColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N26DaRG(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRGColumn), Me.dt760_027.N26DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N26DaRD() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRDColumn), Me.dt760_027.N26DaRDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N26DaRDColumn), [value], Me.dt760_027.N26DaRDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N26DaRD(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRDColumn), Me.dt760_027.N26DaRDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N26DaRC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRCColumn), Me.dt760_027.N26DaRCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N26DaRCColumn), [value], Me.dt760_027.N26DaRCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N26DaRC(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRCColumn), Me.dt760_027.N26DaRCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N26T() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26TColumn), Me.dt760_027.N26TColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N26TColumn), [value], Me.dt760_027.N26TColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N26T(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26TColumn), Me.dt760_027.N26TColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N26DaRS() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRSColumn), Me.dt760_027.N26DaRSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N26DaRSColumn), [value], Me.dt760_027.N26DaRSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N26DaRS(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26DaRSColumn), Me.dt760_027.N26DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N26RitNonUt() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26RitNonUtColumn), Me.dt760_027.N26RitNonUtColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N26RitNonUtColumn), [value], Me.dt760_027.N26RitNonUtColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N26RitNonUt(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26RitNonUtColumn), Me.dt760_027.N26RitNonUtColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N26() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26Column), Me.dt760_027.N26Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N26Column), [value], Me.dt760_027.N26Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N26(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N26Column), Me.dt760_027.N26Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N27() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N27Column), Me.dt760_027.N27Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N27Column), [value], Me.dt760_027.N27Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N27(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N27Column), Me.dt760_027.N27Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N28() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N28Column), Me.dt760_027.N28Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N28Column), [value], Me.dt760_027.N28Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N28(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N28Column), Me.dt760_027.N28Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N29Rip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N29RipColumn), Me.dt760_027.N29RipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N29RipColumn), [value], Me.dt760_027.N29RipColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N29Rip(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N29RipColumn), Me.dt760_027.N29RipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N29() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N29Column), Me.dt760_027.N29Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N29Column), [value], Me.dt760_027.N29Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N29(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N29Column), Me.dt760_027.N29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N30Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30ManColumn), Me.dt760_027.N30ManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N30ManColumn), [value], Me.dt760_027.N30ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N30Man(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30ManColumn), Me.dt760_027.N30ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N30DaRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRFColumn), Me.dt760_027.N30DaRFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N30DaRFColumn), [value], Me.dt760_027.N30DaRFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N30DaRF(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRFColumn), Me.dt760_027.N30DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N30DaRG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRGColumn), Me.dt760_027.N30DaRGColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N30DaRGColumn), [value], Me.dt760_027.N30DaRGColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
