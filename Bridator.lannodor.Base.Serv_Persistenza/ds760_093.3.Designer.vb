Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Partial Public Class ds760_093
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_093Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        
        Public ReadOnly Property U155c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U155c4Column), Me.dt760_093.U155c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U155c5() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U155c5Column), Me.dt760_093.U155c5Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U155c5Column), value, Me.dt760_093.U155c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U155c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U155c5Column), Me.dt760_093.U155c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U156c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U156c3Column), Me.dt760_093.U156c3Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U156c3Column), value, Me.dt760_093.U156c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U156c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U156c3Column), Me.dt760_093.U156c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U156c4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U156c4Column), Me.dt760_093.U156c4Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U156c4Column), value, Me.dt760_093.U156c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U156c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U156c4Column), Me.dt760_093.U156c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U156c5() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U156c5Column), Me.dt760_093.U156c5Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U156c5Column), value, Me.dt760_093.U156c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U156c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U156c5Column), Me.dt760_093.U156c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U156c6() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U156c6Column), Me.dt760_093.U156c6Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U156c6Column), value, Me.dt760_093.U156c6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U156c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U156c6Column), Me.dt760_093.U156c6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U156c7() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U156c7Column), Me.dt760_093.U156c7Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U156c7Column), value, Me.dt760_093.U156c7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U156c7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U156c7Column), Me.dt760_093.U156c7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U156c8() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_093.U156c8Column), Me.dt760_093.U156c8Column.ColumnName)
            End Get
            Set
                If Not ("0|1|2|3".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna U156c8 della tabella 760_093", value.ToString))
                Else
                    SetField(Me(Me.dt760_093.U156c8Column), value, Me.dt760_093.U156c8Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property U156c9() As String
            Get
                Return GetFieldString(Me(Me.dt760_093.U156c9Column), Me.dt760_093.U156c9Column.ColumnName)
            End Get
            Set
                If value IsNot Nothing AndAlso Not (" |A|B|C|D|E|F|G|H|I|J|K|L|M".Split("|"c).Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna U156c9 della tabella 760_093", value.ToString))
                Else
                    SetField(Me(Me.dt760_093.U156c9Column), value, Me.dt760_093.U156c9Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property U160() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U160Column), Me.dt760_093.U160Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U160Column), value, Me.dt760_093.U160Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U160(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U160Column), Me.dt760_093.U160Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U401() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U401Column), Me.dt760_093.U401Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U401Column), value, Me.dt760_093.U401Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U401(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U401Column), Me.dt760_093.U401Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U402() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U402Column), Me.dt760_093.U402Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U402Column), value, Me.dt760_093.U402Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U402(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U402Column), Me.dt760_093.U402Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U403() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U403Column), Me.dt760_093.U403Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U403Column), value, Me.dt760_093.U403Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U403(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U403Column), Me.dt760_093.U403Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U404VersRit() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U404VersRitColumn), Me.dt760_093.U404VersRitColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U404VersRitColumn), value, Me.dt760_093.U404VersRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U404VersRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U404VersRitColumn), Me.dt760_093.U404VersRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U404Iva() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U404IvaColumn), Me.dt760_093.U404IvaColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U404IvaColumn), value, Me.dt760_093.U404IvaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U404Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U404IvaColumn), Me.dt760_093.U404IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U404IvaSal() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U404IvaSalColumn), Me.dt760_093.U404IvaSalColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U404IvaSalColumn), value, Me.dt760_093.U404IvaSalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U404IvaSal(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U404IvaSalColumn), Me.dt760_093.U404IvaSalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U404Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U404IresColumn), Me.dt760_093.U404IresColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U404IresColumn), value, Me.dt760_093.U404IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U404Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U404IresColumn), Me.dt760_093.U404IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U404IresSal() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U404IresSalColumn), Me.dt760_093.U404IresSalColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U404IresSalColumn), value, Me.dt760_093.U404IresSalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U404IresSal(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U404IresSalColumn), Me.dt760_093.U404IresSalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U404ImpSost() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U404ImpSostColumn), Me.dt760_093.U404ImpSostColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U404ImpSostColumn), value, Me.dt760_093.U404ImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U404ImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U404ImpSostColumn), Me.dt760_093.U404ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U404Comp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U404CompColumn), Me.dt760_093.U404CompColumn.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U404CompColumn), value, Me.dt760_093.U404CompColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U404Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U404CompColumn), Me.dt760_093.U404CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U405() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_093.U405Column), Me.dt760_093.U405Column.ColumnName)
            End Get
            Set
                SetField(Me(Me.dt760_093.U405Column), value, Me.dt760_093.U405Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class
