Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_027
    Inherits DataSetBase
    
    Partial Public Class _760_027Row
        Inherits DataRowBase
        
        Public Property S57() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_027.S57Column), Me.dt760_027.S57Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.S57Column), value, Me.dt760_027.S57Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S57(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_027.S57Column), Me.dt760_027.S57Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SoggOp() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_027.SoggOpColumn), Me.dt760_027.SoggOpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.SoggOpColumn), value, Me.dt760_027.SoggOpColumn.ColumnName)
            End Set
        End Property
        
        Public Property Adegua() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_027.AdeguaColumn), Me.dt760_027.AdeguaColumn.ColumnName)
            End Get
            Set
                If ("0|1|2").Contains(value.ToString) Then
                    Me.SetField(Me.Item(Me.dt760_027.AdeguaColumn), value, Me.dt760_027.AdeguaColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Adegua della tabella 760_027", value.ToString))
                End If
            End Set
        End Property
        
        Public Property N6NoAde() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_027.N6NoAdeColumn), Me.dt760_027.N6NoAdeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.N6NoAdeColumn), value, Me.dt760_027.N6NoAdeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N6NoAde(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_027.N6NoAdeColumn), Me.dt760_027.N6NoAdeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N7NoAde() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_027.N7NoAdeColumn), Me.dt760_027.N7NoAdeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.N7NoAdeColumn), value, Me.dt760_027.N7NoAdeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N7NoAde(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_027.N7NoAdeColumn), Me.dt760_027.N7NoAdeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR2ImpRat() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_027.TR2ImpRatColumn), Me.dt760_027.TR2ImpRatColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.TR2ImpRatColumn), value, Me.dt760_027.TR2ImpRatColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2ImpRat(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_027.TR2ImpRatColumn), Me.dt760_027.TR2ImpRatColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR2Rata() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_027.TR2RataColumn), Me.dt760_027.TR2RataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.TR2RataColumn), value, Me.dt760_027.TR2RataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2Rata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_027.TR2RataColumn), Me.dt760_027.TR2RataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR2IIRata() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IIRataColumn), Me.dt760_027.TR2IIRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.TR2IIRataColumn), value, Me.dt760_027.TR2IIRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2IIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IIRataColumn), Me.dt760_027.TR2IIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR2IIRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IIRataIntColumn), Me.dt760_027.TR2IIRataIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.TR2IIRataIntColumn), value, Me.dt760_027.TR2IIRataIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2IIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IIRataIntColumn), Me.dt760_027.TR2IIRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR2IIRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IIRataTotColumn), Me.dt760_027.TR2IIRataTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.TR2IIRataTotColumn), value, Me.dt760_027.TR2IIRataTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2IIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IIRataTotColumn), Me.dt760_027.TR2IIRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR2IIIRata() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IIIRataColumn), Me.dt760_027.TR2IIIRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.TR2IIIRataColumn), value, Me.dt760_027.TR2IIIRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2IIIRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IIIRataColumn), Me.dt760_027.TR2IIIRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR2IIIRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IIIRataIntColumn), Me.dt760_027.TR2IIIRataIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.TR2IIIRataIntColumn), value, Me.dt760_027.TR2IIIRataIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2IIIRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IIIRataIntColumn), Me.dt760_027.TR2IIIRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR2IIIRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IIIRataTotColumn), Me.dt760_027.TR2IIIRataTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.TR2IIIRataTotColumn), value, Me.dt760_027.TR2IIIRataTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2IIIRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IIIRataTotColumn), Me.dt760_027.TR2IIIRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR2IVRata() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IVRataColumn), Me.dt760_027.TR2IVRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.TR2IVRataColumn), value, Me.dt760_027.TR2IVRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2IVRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IVRataColumn), Me.dt760_027.TR2IVRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR2IVRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IVRataIntColumn), Me.dt760_027.TR2IVRataIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.TR2IVRataIntColumn), value, Me.dt760_027.TR2IVRataIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2IVRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IVRataIntColumn), Me.dt760_027.TR2IVRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR2IVRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IVRataTotColumn), Me.dt760_027.TR2IVRataTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.TR2IVRataTotColumn), value, Me.dt760_027.TR2IVRataTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2IVRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2IVRataTotColumn), Me.dt760_027.TR2IVRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR2VRata() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2VRataColumn), Me.dt760_027.TR2VRataColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.TR2VRataColumn), value, Me.dt760_027.TR2VRataColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2VRata(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2VRataColumn), Me.dt760_027.TR2VRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR2VRataInt() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2VRataIntColumn), Me.dt760_027.TR2VRataIntColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.TR2VRataIntColumn), value, Me.dt760_027.TR2VRataIntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2VRataInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2VRataIntColumn), Me.dt760_027.TR2VRataIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TR2VRataTot() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2VRataTotColumn), Me.dt760_027.TR2VRataTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_027.TR2VRataTotColumn), value, Me.dt760_027.TR2VRataTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TR2VRataTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_027.TR2VRataTotColumn), Me.dt760_027.TR2VRataTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
