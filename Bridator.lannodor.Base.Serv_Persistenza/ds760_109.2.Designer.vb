Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_109
    Inherits DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_109Row
        Inherits DataRowBase
        
        Public Property T33() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T33Column), Me.dt760_109.T33Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T33Column), value, Me.dt760_109.T33Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T33(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T33Column), Me.dt760_109.T33Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T34() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T34Column), Me.dt760_109.T34Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T34Column), value, Me.dt760_109.T34Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T34Column), Me.dt760_109.T34Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T35DiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T35DiCuiColumn), Me.dt760_109.T35DiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T35DiCuiColumn), value, Me.dt760_109.T35DiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T35DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T35DiCuiColumn), Me.dt760_109.T35DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T35() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T35Column), Me.dt760_109.T35Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T35Column), value, Me.dt760_109.T35Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T35Column), Me.dt760_109.T35Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T36() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T36Column), Me.dt760_109.T36Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T36Column), value, Me.dt760_109.T36Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T36(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T36Column), Me.dt760_109.T36Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T37() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T37Column), Me.dt760_109.T37Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T37Column), value, Me.dt760_109.T37Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T37(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T37Column), Me.dt760_109.T37Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T38() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T38Column), Me.dt760_109.T38Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T38Column), value, Me.dt760_109.T38Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T38(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T38Column), Me.dt760_109.T38Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T39() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T39Column), Me.dt760_109.T39Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T39Column), value, Me.dt760_109.T39Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T39(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T39Column), Me.dt760_109.T39Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModSezIII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_109.NumModSezIIIColumn), Me.dt760_109.NumModSezIIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.NumModSezIIIColumn), value, Me.dt760_109.NumModSezIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property T63Minusv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T63MinusvColumn), Me.dt760_109.T63MinusvColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T63MinusvColumn), value, Me.dt760_109.T63MinusvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T63Minusv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T63MinusvColumn), Me.dt760_109.T63MinusvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T63Plusv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T63PlusvColumn), Me.dt760_109.T63PlusvColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T63PlusvColumn), value, Me.dt760_109.T63PlusvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T63Plusv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T63PlusvColumn), Me.dt760_109.T63PlusvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T64_1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T64_1Column), Me.dt760_109.T64_1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T64_1Column), value, Me.dt760_109.T64_1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T64_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T64_1Column), Me.dt760_109.T64_1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T64_2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T64_2Column), Me.dt760_109.T64_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T64_2Column), value, Me.dt760_109.T64_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T64_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T64_2Column), Me.dt760_109.T64_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T64_3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T64_3Column), Me.dt760_109.T64_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T64_3Column), value, Me.dt760_109.T64_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T64_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T64_3Column), Me.dt760_109.T64_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T64_4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T64_4Column), Me.dt760_109.T64_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T64_4Column), value, Me.dt760_109.T64_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T64_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T64_4Column), Me.dt760_109.T64_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T66Trust() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T66TrustColumn), Me.dt760_109.T66TrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T66TrustColumn), value, Me.dt760_109.T66TrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T66Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T66TrustColumn), Me.dt760_109.T66TrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T66() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T66Column), Me.dt760_109.T66Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T66Column), value, Me.dt760_109.T66Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T66(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T66Column), Me.dt760_109.T66Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T67() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T67Column), Me.dt760_109.T67Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T67Column), value, Me.dt760_109.T67Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T67(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T67Column), Me.dt760_109.T67Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T81DiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T81DiCuiColumn), Me.dt760_109.T81DiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T81DiCuiColumn), value, Me.dt760_109.T81DiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T81DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T81DiCuiColumn), Me.dt760_109.T81DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T81() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T81Column), Me.dt760_109.T81Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_109.T81Column), value, Me.dt760_109.T81Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T81(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T81Column), Me.dt760_109.T81Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
