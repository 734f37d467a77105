Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_027
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_027Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Med_Comuni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_ComuniColumn), Me.dt760_027.Med_ComuniColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.Med_ComuniColumn), value, Me.dt760_027.Med_ComuniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Med_Comuni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.Med_ComuniColumn), Me.dt760_027.Med_ComuniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S49c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S49c1Column), Me.dt760_027.S49c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S49c1Column), value, Me.dt760_027.S49c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S49c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S49c1Column), Me.dt760_027.S49c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S49c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S49c4Column), Me.dt760_027.S49c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S49c4Column), value, Me.dt760_027.S49c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S49c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S49c4Column), Me.dt760_027.S49c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S50c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S50c1Column), Me.dt760_027.S50c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S50c1Column), value, Me.dt760_027.S50c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S50c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S50c1Column), Me.dt760_027.S50c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S50c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S50c4Column), Me.dt760_027.S50c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S50c4Column), value, Me.dt760_027.S50c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S50c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S50c4Column), Me.dt760_027.S50c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S51c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S51c1Column), Me.dt760_027.S51c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S51c1Column), value, Me.dt760_027.S51c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S51c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S51c1Column), Me.dt760_027.S51c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S51c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S51c4Column), Me.dt760_027.S51c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S51c4Column), value, Me.dt760_027.S51c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S51c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S51c4Column), Me.dt760_027.S51c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S52c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S52c1Column), Me.dt760_027.S52c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S52c1Column), value, Me.dt760_027.S52c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S52c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S52c1Column), Me.dt760_027.S52c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S52c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S52c4Column), Me.dt760_027.S52c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S52c4Column), value, Me.dt760_027.S52c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S52c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S52c4Column), Me.dt760_027.S52c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S53c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S53c1Column), Me.dt760_027.S53c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S53c1Column), value, Me.dt760_027.S53c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S53c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S53c1Column), Me.dt760_027.S53c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S53c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S53c4Column), Me.dt760_027.S53c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S53c4Column), value, Me.dt760_027.S53c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S53c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S53c4Column), Me.dt760_027.S53c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S54c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S54c1Column), Me.dt760_027.S54c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S54c1Column), value, Me.dt760_027.S54c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S54c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S54c1Column), Me.dt760_027.S54c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S54c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S54c4Column), Me.dt760_027.S54c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S54c4Column), value, Me.dt760_027.S54c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S54c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S54c4Column), Me.dt760_027.S54c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S55c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S55c2Column), Me.dt760_027.S55c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S55c2Column), value, Me.dt760_027.S55c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S55c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S55c2Column), Me.dt760_027.S55c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S55c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S55c3Column), Me.dt760_027.S55c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S55c3Column), value, Me.dt760_027.S55c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S55c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S55c3Column), Me.dt760_027.S55c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S55c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S55c5Column), Me.dt760_027.S55c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S55c5Column), value, Me.dt760_027.S55c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S55c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S55c5Column), Me.dt760_027.S55c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FlagS56Agev() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_027.FlagS56AgevColumn), Me.dt760_027.FlagS56AgevColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.FlagS56AgevColumn), value, Me.dt760_027.FlagS56AgevColumn.ColumnName)
            End Set
        End Property
        
        Public Property S56Agev() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S56AgevColumn), Me.dt760_027.S56AgevColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S56AgevColumn), value, Me.dt760_027.S56AgevColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S56Agev(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S56AgevColumn), Me.dt760_027.S56AgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S56VarAum() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S56VarAumColumn), Me.dt760_027.S56VarAumColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S56VarAumColumn), value, Me.dt760_027.S56VarAumColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S56VarAum(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S56VarAumColumn), Me.dt760_027.S56VarAumColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S56() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S56Column), Me.dt760_027.S56Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_027.S56Column), value, Me.dt760_027.S56Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S56(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S56Column), Me.dt760_027.S56Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
