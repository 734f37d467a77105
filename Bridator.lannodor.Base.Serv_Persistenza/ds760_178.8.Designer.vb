Option Strict Off
Option Explicit On

Partial Public Class ds760_178
	Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_178Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property S256c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S256c4Column), Me.dt760_178.S256c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S256c4Column), value, Me.dt760_178.S256c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S256c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S256c4Column), Me.dt760_178.S256c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S256c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S256c5Column), Me.dt760_178.S256c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S256c5Column), value, Me.dt760_178.S256c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S256c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S256c5Column), Me.dt760_178.S256c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S420Aliquota() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S420AliquotaColumn), Me.dt760_178.S420AliquotaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S420AliquotaColumn), value, Me.dt760_178.S420AliquotaColumn.ColumnName)
            End Set
        End Property
        
        Public Property S421Aliquota() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S421AliquotaColumn), Me.dt760_178.S421AliquotaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S421AliquotaColumn), value, Me.dt760_178.S421AliquotaColumn.ColumnName)
            End Set
        End Property
        
        Public Property S470Res() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S470ResColumn), Me.dt760_178.S470ResColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S470ResColumn), value, Me.dt760_178.S470ResColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S470Res(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S470ResColumn), Me.dt760_178.S470ResColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S480() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S480Column), Me.dt760_178.S480Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S480Column), value, Me.dt760_178.S480Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S480(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S480Column), Me.dt760_178.S480Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S491CodZES() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S491CodZESColumn), Me.dt760_178.S491CodZESColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S491CodZESColumn), value, Me.dt760_178.S491CodZESColumn.ColumnName)
            End Set
        End Property
        
        Public Property S491NumPerImp() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S491NumPerImpColumn), Me.dt760_178.S491NumPerImpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S491NumPerImpColumn), value, Me.dt760_178.S491NumPerImpColumn.ColumnName)
            End Set
        End Property
        
        Public Property S491Reddito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S491RedditoColumn), Me.dt760_178.S491RedditoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S491RedditoColumn), value, Me.dt760_178.S491RedditoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S491Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S491RedditoColumn), Me.dt760_178.S491RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S492CodZES() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S492CodZESColumn), Me.dt760_178.S492CodZESColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S492CodZESColumn), value, Me.dt760_178.S492CodZESColumn.ColumnName)
            End Set
        End Property
        
        Public Property S492NumPerImp() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S492NumPerImpColumn), Me.dt760_178.S492NumPerImpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S492NumPerImpColumn), value, Me.dt760_178.S492NumPerImpColumn.ColumnName)
            End Set
        End Property
        
        Public Property S492Reddito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S492RedditoColumn), Me.dt760_178.S492RedditoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S492RedditoColumn), value, Me.dt760_178.S492RedditoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S492Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S492RedditoColumn), Me.dt760_178.S492RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S493Totale() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S493TotaleColumn), Me.dt760_178.S493TotaleColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S493TotaleColumn), value, Me.dt760_178.S493TotaleColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S493Totale(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S493TotaleColumn), Me.dt760_178.S493TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S493Reddito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S493RedditoColumn), Me.dt760_178.S493RedditoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S493RedditoColumn), value, Me.dt760_178.S493RedditoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S493Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S493RedditoColumn), Me.dt760_178.S493RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S509Aliquota() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S509AliquotaColumn), Me.dt760_178.S509AliquotaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S509AliquotaColumn), value, Me.dt760_178.S509AliquotaColumn.ColumnName)
            End Set
        End Property
        
        Public Property S510Aliquota() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S510AliquotaColumn), Me.dt760_178.S510AliquotaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S510AliquotaColumn), value, Me.dt760_178.S510AliquotaColumn.ColumnName)
            End Set
        End Property
        
        Public Property S511Aliquota() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S511AliquotaColumn), Me.dt760_178.S511AliquotaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S511AliquotaColumn), value, Me.dt760_178.S511AliquotaColumn.ColumnName)
            End Set
        End Property
        
        Public Property S512Aliquota() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S512AliquotaColumn), Me.dt760_178.S512AliquotaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S512AliquotaColumn), value, Me.dt760_178.S512AliquotaColumn.ColumnName)
            End Set
        End Property
        
        Public Property S470c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S470c3Column), Me.dt760_178.S470c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S470c3Column), value, Me.dt760_178.S470c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S470c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_178.S470c3Column), Me.dt760_178.S470c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S521Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S521AnnoColumn), Me.dt760_178.S521AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S521AnnoColumn), value, Me.dt760_178.S521AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S521NumRata() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S521NumRataColumn), Me.dt760_178.S521NumRataColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S521NumRataColumn), value, Me.dt760_178.S521NumRataColumn.ColumnName)
            End Set
        End Property
        
        Public Property S522Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S522AnnoColumn), Me.dt760_178.S522AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S522AnnoColumn), value, Me.dt760_178.S522AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property S522NumRata() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_178.S522NumRataColumn), Me.dt760_178.S522NumRataColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S522NumRataColumn), value, Me.dt760_178.S522NumRataColumn.ColumnName)
            End Set
        End Property
        
        Public Property S1Art119() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_178.S1Art119Column), Me.dt760_178.S1Art119Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_178.S1Art119Column), value, Me.dt760_178.S1Art119Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class
