Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_109 
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_109Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_109 As _760_109DataTable
        
        
        Public Property T2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T2Column), Me.dt760_109.T2Column.ColumnName, False)
            End Get
            Set (value As Long)
                Me.SetField(Me(Me.dt760_109.T2Column), value, Me.dt760_109.T2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T2Column), Me.dt760_109.T2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T3Minusv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T3MinusvColumn), Me.dt760_109.T3MinusvColumn.ColumnName, False)
            End Get
            Set (value As Long)
                Me.SetField(Me(Me.dt760_109.T3MinusvColumn), value, Me.dt760_109.T3MinusvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T3Minusv(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T3MinusvColumn), Me.dt760_109.T3MinusvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T3Column), Me.dt760_109.T3Column.ColumnName, False)
            End Get
            Set (value As Long)
                Me.SetField(Me(Me.dt760_109.T3Column), value, Me.dt760_109.T3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T3(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T3Column), Me.dt760_109.T3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Calc_T4() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_109.Calc_T4Column), Me.dt760_109.Calc_T4Column.ColumnName)
            End Get
            Set (value As Short)
                If  Not ("0|1".Contains(value.ToString())) Then
                    MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna Calc_T4 della tabella 760_109")
                Else
                    Me.SetField(Me(Me.dt760_109.Calc_T4Column), value, Me.dt760_109.Calc_T4Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property T4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T4Column), Me.dt760_109.T4Column.ColumnName, False)
            End Get
            Set (value As Long)
                Me.SetField(Me(Me.dt760_109.T4Column), value, Me.dt760_109.T4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T4(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T4Column), Me.dt760_109.T4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T4AltroC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T4AltroC2Column), Me.dt760_109.T4AltroC2Column.ColumnName, False)
            End Get
            Set (value As Long)
                Me.SetField(Me(Me.dt760_109.T4AltroC2Column), value, Me.dt760_109.T4AltroC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T4AltroC2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T4AltroC2Column), Me.dt760_109.T4AltroC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T4AltroC3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T4AltroC3Column), Me.dt760_109.T4AltroC3Column.ColumnName, False)
            End Get
            Set (value As Long)
                Me.SetField(Me(Me.dt760_109.T4AltroC3Column), value, Me.dt760_109.T4AltroC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T4AltroC3(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T4AltroC3Column), Me.dt760_109.T4AltroC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T5DiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T5DiCuiColumn), Me.dt760_109.T5DiCuiColumn.ColumnName, False)
            End Get
            Set (value As Long)
                Me.SetField(Me(Me.dt760_109.T5DiCuiColumn), value, Me.dt760_109.T5DiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T5DiCui(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T5DiCuiColumn), Me.dt760_109.T5DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T5Column), Me.dt760_109.T5Column.ColumnName, False)
            End Get
            Set (value As Long)
                Me.SetField(Me(Me.dt760_109.T5Column), value, Me.dt760_109.T5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T5(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T5Column), Me.dt760_109.T5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T6Column), Me.dt760_109.T6Column.ColumnName, False)
            End Get
            Set (value As Long)
                Me.SetField(Me(Me.dt760_109.T6Column), value, Me.dt760_109.T6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T6(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T6Column), Me.dt760_109.T6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T7Column), Me.dt760_109.T7Column.ColumnName, False)
            End Get
            Set (value As Long)
                Me.SetField(Me(Me.dt760_109.T7Column), value, Me.dt760_109.T7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T7(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T7Column), Me.dt760_109.T7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T8Column), Me.dt760_109.T8Column.ColumnName, False)
            End Get
            Set (value As Long)
                Me.SetField(Me(Me.dt760_109.T8Column), value, Me.dt760_109.T8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T8(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T8Column), Me.dt760_109.T8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T10Column), Me.dt760_109.T10Column.ColumnName, False)
            End Get
            Set (value As Long)
                Me.SetField(Me(Me.dt760_109.T10Column), value, Me.dt760_109.T10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T10(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T10Column), Me.dt760_109.T10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T11Column), Me.dt760_109.T11Column.ColumnName, False)
            End Get
            Set (value As Long)
                Me.SetField(Me(Me.dt760_109.T11Column), value, Me.dt760_109.T11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T11(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T11Column), Me.dt760_109.T11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T21DiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T21DiCuiColumn), Me.dt760_109.T21DiCuiColumn.ColumnName, False)
            End Get
            Set (value As Long)
                Me.SetField(Me(Me.dt760_109.T21DiCuiColumn), value, Me.dt760_109.T21DiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T21DiCui(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T21DiCuiColumn), Me.dt760_109.T21DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T21DiCuiPart() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T21DiCuiPartColumn), Me.dt760_109.T21DiCuiPartColumn.ColumnName, False)
            End Get
            Set (value As Long)
                Me.SetField(Me(Me.dt760_109.T21DiCuiPartColumn), value, Me.dt760_109.T21DiCuiPartColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T21DiCuiPart(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T21DiCuiPartColumn), Me.dt760_109.T21DiCuiPartColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T21() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T21Column), Me.dt760_109.T21Column.ColumnName, False)
            End Get
            Set (value As Long)
                Me.SetField(Me(Me.dt760_109.T21Column), value, Me.dt760_109.T21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T21(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T21Column), Me.dt760_109.T21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property T22CostoAff() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_109.T22CostoAffColumn), Me.dt760_109.T22CostoAffColumn.ColumnName)
            End Get
            Set (value As Short)
                If  Not ("0|1|2|3".Contains(value.ToString())) Then
                    MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna T22CostoAff della tabella 760_109")
                Else
                    Me.SetField(Me(Me.dt760_109.T22CostoAffColumn), value, Me.dt760_109.T22CostoAffColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property T22Bar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_109.T22BarColumn), Me.dt760_109.T22BarColumn.ColumnName)
            End Get
            Set (value As String)
                Me.SetField(Me(Me.dt760_109.T22BarColumn), value, Me.dt760_109.T22BarColumn.ColumnName)
            End Set
        End Property
        
        Public Property T22DiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T22DiCuiColumn), Me.dt760_109.T22DiCuiColumn.ColumnName, False)
            End Get
            Set (value As Long)
                Me.SetField(Me(Me.dt760_109.T22DiCuiColumn), value, Me.dt760_109.T22DiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property T22DiCui(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_109.T22DiCuiColumn), Me.dt760_109.T22DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
