Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_093
    Inherits DataSetBase
    
    Partial Public Class _760_093Row
        Inherits DataRowBase
        
        Private dt760_093 As _760_093DataTable
        
        Public ReadOnly Property U101c19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c19Column), Me.dt760_093.U101c19Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c20() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c20Column), Me.dt760_093.U101c20Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U101c20Column), value, Me.dt760_093.U101c20Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c20Column), Me.dt760_093.U101c20Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c21() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c21Column), Me.dt760_093.U101c21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U101c21Column), value, Me.dt760_093.U101c21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c21Column), Me.dt760_093.U101c21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c22() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c22Column), Me.dt760_093.U101c22Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U101c22Column), value, Me.dt760_093.U101c22Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U101c22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U101c22Column), Me.dt760_093.U101c22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U101c23() As String
            Get
                Return GetFieldString(Me(Me.dt760_093.U101c23Column), Me.dt760_093.U101c23Column.ColumnName)
            End Get
            Set
                If value IsNot Nothing AndAlso (" |A|B|C|D|E|F|G".Split("|"c).Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna U101c23 della tabella 760_093", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_093.U101c23Column), value, Me.dt760_093.U101c23Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property U102c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c1Column), Me.dt760_093.U102c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U102c1Column), value, Me.dt760_093.U102c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U102c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c1Column), Me.dt760_093.U102c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c1A() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c1AColumn), Me.dt760_093.U102c1AColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U102c1AColumn), value, Me.dt760_093.U102c1AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U102c1A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c1AColumn), Me.dt760_093.U102c1AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c1B() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c1BColumn), Me.dt760_093.U102c1BColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U102c1BColumn), value, Me.dt760_093.U102c1BColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U102c1B(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c1BColumn), Me.dt760_093.U102c1BColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c2Column), Me.dt760_093.U102c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U102c2Column), value, Me.dt760_093.U102c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U102c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c2Column), Me.dt760_093.U102c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c2A() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c2AColumn), Me.dt760_093.U102c2AColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U102c2AColumn), value, Me.dt760_093.U102c2AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U102c2A(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c2AColumn), Me.dt760_093.U102c2AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c3Column), Me.dt760_093.U102c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U102c3Column), value, Me.dt760_093.U102c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U102c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c3Column), Me.dt760_093.U102c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c4Column), Me.dt760_093.U102c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U102c4Column), value, Me.dt760_093.U102c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U102c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c4Column), Me.dt760_093.U102c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c5() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c5Column), Me.dt760_093.U102c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U102c5Column), value, Me.dt760_093.U102c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U102c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c5Column), Me.dt760_093.U102c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c6() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c6Column), Me.dt760_093.U102c6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U102c6Column), value, Me.dt760_093.U102c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U102c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c6Column), Me.dt760_093.U102c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U102c7() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c7Column), Me.dt760_093.U102c7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U102c7Column), value, Me.dt760_093.U102c7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U102c7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U102c7Column), Me.dt760_093.U102c7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U110c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U110c1Column), Me.dt760_093.U110c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U110c1Column), value, Me.dt760_093.U110c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U110c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U110c1Column), Me.dt760_093.U110c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U110c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U110c2Column), Me.dt760_093.U110c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U110c2Column), value, Me.dt760_093.U110c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U110c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U110c2Column), Me.dt760_093.U110c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U110c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U110c3Column), Me.dt760_093.U110c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U110c3Column), value, Me.dt760_093.U110c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U110c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U110c3Column), Me.dt760_093.U110c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U110c4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U110c4Column), Me.dt760_093.U110c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U110c4Column), value, Me.dt760_093.U110c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U110c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U110c4Column), Me.dt760_093.U110c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U110c5() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U110c5Column), Me.dt760_093.U110c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U110c5Column), value, Me.dt760_093.U110c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U110c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U110c5Column), Me.dt760_093.U110c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U110c6() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U110c6Column), Me.dt760_093.U110c6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_093.U110c6Column), value, Me.dt760_093.U110c6Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
