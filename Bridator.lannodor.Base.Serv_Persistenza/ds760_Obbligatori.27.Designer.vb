Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_029Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Q43Perdita() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43PerditaColumn), Me.dt760_029.Q43PerditaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_029.Q43PerditaColumn), value, Me.dt760_029.Q43PerditaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43Perdita(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43PerditaColumn), Me.dt760_029.Q43PerditaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43CredImp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43CredImpColumn), Me.dt760_029.Q43CredImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_029.Q43CredImpColumn), value, Me.dt760_029.Q43CredImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43CredImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43CredImpColumn), Me.dt760_029.Q43CredImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43Flagc1() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_029.Q43Flagc1Column), Me.dt760_029.Q43Flagc1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dt760_029.Q43Flagc1Column), value, Me.dt760_029.Q43Flagc1Column.ColumnName)
            End Set
        End Property
        
        Public Property Q43c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c1Column), Me.dt760_029.Q43c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_029.Q43c1Column), value, Me.dt760_029.Q43c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c1Column), Me.dt760_029.Q43c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c2Column), Me.dt760_029.Q43c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_029.Q43c2Column), value, Me.dt760_029.Q43c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c2Column), Me.dt760_029.Q43c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c3Column), Me.dt760_029.Q43c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_029.Q43c3Column), value, Me.dt760_029.Q43c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c3Column), Me.dt760_029.Q43c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43Rip() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_029.Q43RipColumn), Me.dt760_029.Q43RipColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If "0|1".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Q43Rip della tabella 760_029", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me.Item(Me.dt760_029.Q43RipColumn), value, Me.dt760_029.Q43RipColumn.ColumnName)
            End Set
        End Property
        
        Public Property Q43c4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c4Column), Me.dt760_029.Q43c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_029.Q43c4Column), value, Me.dt760_029.Q43c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c4Column), Me.dt760_029.Q43c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43c5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c5Column), Me.dt760_029.Q43c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_029.Q43c5Column), value, Me.dt760_029.Q43c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c5Column), Me.dt760_029.Q43c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43c6() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c6Column), Me.dt760_029.Q43c6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_029.Q43c6Column), value, Me.dt760_029.Q43c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c6Column), Me.dt760_029.Q43c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43c7() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c7Column), Me.dt760_029.Q43c7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_029.Q43c7Column), value, Me.dt760_029.Q43c7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c7Column), Me.dt760_029.Q43c7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43c8() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c8Column), Me.dt760_029.Q43c8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_029.Q43c8Column), value, Me.dt760_029.Q43c8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c8Column), Me.dt760_029.Q43c8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43c9() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c9Column), Me.dt760_029.Q43c9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_029.Q43c9Column), value, Me.dt760_029.Q43c9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c9Column), Me.dt760_029.Q43c9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43c10() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c10Column), Me.dt760_029.Q43c10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_029.Q43c10Column), value, Me.dt760_029.Q43c10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c10Column), Me.dt760_029.Q43c10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43c11() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c11Column), Me.dt760_029.Q43c11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_029.Q43c11Column), value, Me.dt760_029.Q43c11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c11Column), Me.dt760_029.Q43c11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43c12() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c12Column), Me.dt760_029.Q43c12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_029.Q43c12Column), value, Me.dt760_029.Q43c12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c12Column), Me.dt760_029.Q43c12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43AltreDetr() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43AltreDetrColumn), Me.dt760_029.Q43AltreDetrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_029.Q43AltreDetrColumn), value, Me.dt760_029.Q43AltreDetrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43AltreDetr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43AltreDetrColumn), Me.dt760_029.Q43AltreDetrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43c13() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c13Column), Me.dt760_029.Q43c13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_029.Q43c13Column), value, Me.dt760_029.Q43c13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c13Column), Me.dt760_029.Q43c13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q43c14() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c14Column), Me.dt760_029.Q43c14Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_029.Q43c14Column), value, Me.dt760_029.Q43c14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q43c14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_029.Q43c14Column), Me.dt760_029.Q43c14Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
