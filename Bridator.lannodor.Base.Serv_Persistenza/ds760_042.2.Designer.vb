Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_042
    Inherits DataSetBase
    
    Partial Public Class _760_042Row
        Inherits DataRowBase
        
        Public ReadOnly Property L2DRit(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2DRitColumn), dt760_042.L2DRitColumn.ColumnName, bolNegative)
                
            End Get
        End Property
        
        Public Property L2ETipo() As Short
            Get
                Return GetFieldShort(Me(dt760_042.L2ETipoColumn), dt760_042.L2ETipoColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2ETipo della tabella 760_042", Value.ToString))
                Else
                    
                    SetField(Me(dt760_042.L2ETipoColumn), Value, dt760_042.L2ETipoColumn.ColumnName)
                End If
                
            End Set
        End Property
        
        Public Property L2ERed() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2ERedColumn), dt760_042.L2ERedColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_042.L2ERedColumn), Value, dt760_042.L2ERedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2ERed(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2ERedColumn), dt760_042.L2ERedColumn.ColumnName, bolNegative)
                
            End Get
        End Property
        
        Public Property L2ERit() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2ERitColumn), dt760_042.L2ERitColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_042.L2ERitColumn), Value, dt760_042.L2ERitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2ERit(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2ERitColumn), dt760_042.L2ERitColumn.ColumnName, bolNegative)
                
            End Get
        End Property
        
        Public Property L2FTipo() As Short
            Get
                Return GetFieldShort(Me(dt760_042.L2FTipoColumn), dt760_042.L2FTipoColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2FTipo della tabella 760_042", Value.ToString))
                Else
                    
                    SetField(Me(dt760_042.L2FTipoColumn), Value, dt760_042.L2FTipoColumn.ColumnName)
                End If
                
            End Set
        End Property
        
        Public Property L2FRed() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2FRedColumn), dt760_042.L2FRedColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_042.L2FRedColumn), Value, dt760_042.L2FRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2FRed(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2FRedColumn), dt760_042.L2FRedColumn.ColumnName, bolNegative)
                
            End Get
        End Property
        
        Public Property L2FRit() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2FRitColumn), dt760_042.L2FRitColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_042.L2FRitColumn), Value, dt760_042.L2FRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2FRit(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2FRitColumn), dt760_042.L2FRitColumn.ColumnName, bolNegative)
                
            End Get
        End Property
        
        Public Property L2GTipo() As Short
            Get
                Return GetFieldShort(Me(dt760_042.L2GTipoColumn), dt760_042.L2GTipoColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2GTipo della tabella 760_042", Value.ToString))
                Else
                    
                    SetField(Me(dt760_042.L2GTipoColumn), Value, dt760_042.L2GTipoColumn.ColumnName)
                End If
                
            End Set
        End Property
        
        Public Property L2GRed() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2GRedColumn), dt760_042.L2GRedColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_042.L2GRedColumn), Value, dt760_042.L2GRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2GRed(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2GRedColumn), dt760_042.L2GRedColumn.ColumnName, bolNegative)
                
            End Get
        End Property
        
        Public Property L2GRit() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2GRitColumn), dt760_042.L2GRitColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_042.L2GRitColumn), Value, dt760_042.L2GRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2GRit(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2GRitColumn), dt760_042.L2GRitColumn.ColumnName, bolNegative)
                
            End Get
        End Property
        
        Public Property L2HTipo() As Short
            Get
                Return GetFieldShort(Me(dt760_042.L2HTipoColumn), dt760_042.L2HTipoColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2HTipo della tabella 760_042", Value.ToString))
                Else
                    
                    SetField(Me(dt760_042.L2HTipoColumn), Value, dt760_042.L2HTipoColumn.ColumnName)
                End If
                
            End Set
        End Property
        
        Public Property L2HRed() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2HRedColumn), dt760_042.L2HRedColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_042.L2HRedColumn), Value, dt760_042.L2HRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2HRed(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2HRedColumn), dt760_042.L2HRedColumn.ColumnName, bolNegative)
                
            End Get
        End Property
        
        Public Property L2HRit() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2HRitColumn), dt760_042.L2HRitColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_042.L2HRitColumn), Value, dt760_042.L2HRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2HRit(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2HRitColumn), dt760_042.L2HRitColumn.ColumnName, bolNegative)
                
            End Get
        End Property
        
        Public Property L2ITipo() As Short
            Get
                Return GetFieldShort(Me(dt760_042.L2ITipoColumn), dt760_042.L2ITipoColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2ITipo della tabella 760_042", Value.ToString))
                Else
                    
                    SetField(Me(dt760_042.L2ITipoColumn), Value, dt760_042.L2ITipoColumn.ColumnName)
                End If
                
            End Set
        End Property
        
        Public Property L2IRed() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2IRedColumn), dt760_042.L2IRedColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_042.L2IRedColumn), Value, dt760_042.L2IRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2IRed(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2IRedColumn), dt760_042.L2IRedColumn.ColumnName, bolNegative)
                
            End Get
        End Property
        
        Public Property L2IRit() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2IRitColumn), dt760_042.L2IRitColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_042.L2IRitColumn), Value, dt760_042.L2IRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2IRit(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2IRitColumn), dt760_042.L2IRitColumn.ColumnName, bolNegative)
                
            End Get
        End Property
        
        Public Property L2JTipo() As Short
            Get
                Return GetFieldShort(Me(dt760_042.L2JTipoColumn), dt760_042.L2JTipoColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2JTipo della tabella 760_042", Value.ToString))
                Else
                    
                    SetField(Me(dt760_042.L2JTipoColumn), Value, dt760_042.L2JTipoColumn.ColumnName)
                End If
                
            End Set
        End Property
        
        Public Property L2JRed() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2JRedColumn), dt760_042.L2JRedColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_042.L2JRedColumn), Value, dt760_042.L2JRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2JRed(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2JRedColumn), dt760_042.L2JRedColumn.ColumnName, bolNegative)
                
            End Get
        End Property
        
        Public Property L2JRit() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2JRitColumn), dt760_042.L2JRitColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_042.L2JRitColumn), Value, dt760_042.L2JRitColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2JRit(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2JRitColumn), dt760_042.L2JRitColumn.ColumnName, bolNegative)
                
            End Get
        End Property
        
        Public Property L2KTipo() As Short
            Get
                Return GetFieldShort(Me(dt760_042.L2KTipoColumn), dt760_042.L2KTipoColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2KTipo della tabella 760_042", Value.ToString))
                Else
                    
                    SetField(Me(dt760_042.L2KTipoColumn), Value, dt760_042.L2KTipoColumn.ColumnName)
                End If
                
            End Set
        End Property
        
        Public Property L2KRed() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2KRedColumn), dt760_042.L2KRedColumn.ColumnName)
            End Get
            Set
                SetField(Me(dt760_042.L2KRedColumn), Value, dt760_042.L2KRedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property L2KRed(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2KRedColumn), dt760_042.L2KRedColumn.ColumnName, bolNegative)
                
            End Get
        End Property
        
    End Class
    
End Class
