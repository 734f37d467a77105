Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_027Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property N30DaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRGColumn), Me.dt760_027.N30DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N30DaRL() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRLColumn), Me.dt760_027.N30DaRLColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N30DaRLColumn), value, Me.dt760_027.N30DaRLColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N30DaRL(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRLColumn), Me.dt760_027.N30DaRLColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N30DaRH() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRHColumn), Me.dt760_027.N30DaRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N30DaRHColumn), value, Me.dt760_027.N30DaRHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N30DaRH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRHColumn), Me.dt760_027.N30DaRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N30DaRX() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRXColumn), Me.dt760_027.N30DaRXColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N30DaRXColumn), value, Me.dt760_027.N30DaRXColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N30DaRX(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30DaRXColumn), Me.dt760_027.N30DaRXColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N30() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30Column), Me.dt760_027.N30Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N30Column), value, Me.dt760_027.N30Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N30(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N30Column), Me.dt760_027.N30Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N31() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N31Column), Me.dt760_027.N31Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N31Column), value, Me.dt760_027.N31Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N31(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N31Column), Me.dt760_027.N31Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N32() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N32Column), Me.dt760_027.N32Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N32Column), value, Me.dt760_027.N32Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N32(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N32Column), Me.dt760_027.N32Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33DaRS184() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRS184Column), Me.dt760_027.N33DaRS184Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N33DaRS184Column), value, Me.dt760_027.N33DaRS184Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33DaRS184(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRS184Column), Me.dt760_027.N33DaRS184Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33DaRH() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRHColumn), Me.dt760_027.N33DaRHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N33DaRHColumn), value, Me.dt760_027.N33DaRHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33DaRH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRHColumn), Me.dt760_027.N33DaRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33ImpSosEC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33ImpSosECColumn), Me.dt760_027.N33ImpSosECColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N33ImpSosECColumn), value, Me.dt760_027.N33ImpSosECColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33ImpSosEC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33ImpSosECColumn), Me.dt760_027.N33ImpSosECColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33DaRS() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRSColumn), Me.dt760_027.N33DaRSColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N33DaRSColumn), value, Me.dt760_027.N33DaRSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRSColumn), Me.dt760_027.N33DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33DaRS_G() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRS_GColumn), Me.dt760_027.N33DaRS_GColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N33DaRS_GColumn), value, Me.dt760_027.N33DaRS_GColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33DaRS_G(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRS_GColumn), Me.dt760_027.N33DaRS_GColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33DaRS_H() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRS_HColumn), Me.dt760_027.N33DaRS_HColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N33DaRS_HColumn), value, Me.dt760_027.N33DaRS_HColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33DaRS_H(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRS_HColumn), Me.dt760_027.N33DaRS_HColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33DaRS462() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRS462Column), Me.dt760_027.N33DaRS462Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N33DaRS462Column), value, Me.dt760_027.N33DaRS462Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33DaRS462(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRS462Column), Me.dt760_027.N33DaRS462Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33DaRL4c10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRL4c10Column), Me.dt760_027.N33DaRL4c10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N33DaRL4c10Column), value, Me.dt760_027.N33DaRL4c10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33DaRL4c10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRL4c10Column), Me.dt760_027.N33DaRL4c10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33DaRF66c8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRF66c8Column), Me.dt760_027.N33DaRF66c8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N33DaRF66c8Column), value, Me.dt760_027.N33DaRF66c8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33DaRF66c8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRF66c8Column), Me.dt760_027.N33DaRF66c8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33DaRG34c8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRG34c8Column), Me.dt760_027.N33DaRG34c8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N33DaRG34c8Column), value, Me.dt760_027.N33DaRG34c8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33DaRG34c8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRG34c8Column), Me.dt760_027.N33DaRG34c8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33DaRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRFColumn), Me.dt760_027.N33DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N33DaRFColumn), value, Me.dt760_027.N33DaRFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRFColumn), Me.dt760_027.N33DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33DaRG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRGColumn), Me.dt760_027.N33DaRGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_027.N33DaRGColumn), value, Me.dt760_027.N33DaRGColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33DaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRGColumn), Me.dt760_027.N33DaRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
