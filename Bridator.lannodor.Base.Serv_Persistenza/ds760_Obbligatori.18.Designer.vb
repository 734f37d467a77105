Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_027Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property N33DaRL() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRLColumn), dt760_027.N33DaRLColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N33DaRLColumn), value, dt760_027.N33DaRLColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33DaRL(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33DaRLColumn), dt760_027.N33DaRLColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33IAccDov() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.N33IAccDovColumn), dt760_027.N33IAccDovColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N33IAccDovColumn), value, dt760_027.N33IAccDovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33IAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.N33IAccDovColumn), dt760_027.N33IAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33IAccVer() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.N33IAccVerColumn), dt760_027.N33IAccVerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N33IAccVerColumn), value, dt760_027.N33IAccVerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33IAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.N33IAccVerColumn), dt760_027.N33IAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33IIAccDov() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.N33IIAccDovColumn), dt760_027.N33IIAccDovColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N33IIAccDovColumn), value, dt760_027.N33IIAccDovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33IIAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.N33IIAccDovColumn), dt760_027.N33IIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33IIAccVer() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.N33IIAccVerColumn), dt760_027.N33IIAccVerColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N33IIAccVerColumn), value, dt760_027.N33IIAccVerColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33IIAccVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_027.N33IIAccVerColumn), dt760_027.N33IIAccVerColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33c1Column), dt760_027.N33c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N33c1Column), value, dt760_027.N33c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33c1Column), dt760_027.N33c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33c2Column), dt760_027.N33c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N33c2Column), value, dt760_027.N33c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33c2Column), dt760_027.N33c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33c3Column), dt760_027.N33c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N33c3Column), value, dt760_027.N33c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33c3Column), dt760_027.N33c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33c4Column), dt760_027.N33c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N33c4Column), value, dt760_027.N33c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33c4Column), dt760_027.N33c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33c5Column), dt760_027.N33c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N33c5Column), value, dt760_027.N33c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33c5Column), dt760_027.N33c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N33c6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33c6Column), dt760_027.N33c6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N33c6Column), value, dt760_027.N33c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N33c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N33c6Column), dt760_027.N33c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N34DaRK() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N34DaRKColumn), dt760_027.N34DaRKColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N34DaRKColumn), value, dt760_027.N34DaRKColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N34DaRK(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N34DaRKColumn), dt760_027.N34DaRKColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N34DaTR() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N34DaTRColumn), dt760_027.N34DaTRColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N34DaTRColumn), value, dt760_027.N34DaTRColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N34DaTR(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N34DaTRColumn), dt760_027.N34DaTRColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N34c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N34c1Column), dt760_027.N34c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N34c1Column), value, dt760_027.N34c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N34c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N34c1Column), dt760_027.N34c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N34c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N34c2Column), dt760_027.N34c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N34c2Column), value, dt760_027.N34c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N34c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N34c2Column), dt760_027.N34c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N34c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N34c3Column), dt760_027.N34c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N34c3Column), value, dt760_027.N34c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N34c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N34c3Column), dt760_027.N34c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N35() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N35Column), dt760_027.N35Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N35Column), value, dt760_027.N35Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N35Column), dt760_027.N35Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N36() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N36Column), dt760_027.N36Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N36Column), value, dt760_027.N36Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N36(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N36Column), dt760_027.N36Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N37DaRQ() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.N37DaRQColumn), dt760_027.N37DaRQColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.N37DaRQColumn), value, dt760_027.N37DaRQColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
