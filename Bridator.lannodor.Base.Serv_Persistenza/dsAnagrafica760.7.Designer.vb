Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits DataSetBase
    
    Partial Public Class _760_001Row
        Inherits DataRowBase
        
        Public Property E_OldX() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldXColumn), Me.dt760_001.E_OldXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldXColumn), Value, Me.dt760_001.E_OldXColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldOColumn), Me.dt760_001.E_OldOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldOColumn), Value, Me.dt760_001.E_OldOColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldQ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldQColumn), Me.dt760_001.E_OldQColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldQColumn), Value, Me.dt760_001.E_OldQColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldZ() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldZColumn), Me.dt760_001.E_OldZColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldZColumn), Value, Me.dt760_001.E_OldZColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldProOneri() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldProOneriColumn), Me.dt760_001.E_OldProOneriColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldProOneriColumn), Value, Me.dt760_001.E_OldProOneriColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldT() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldTColumn), Me.dt760_001.E_OldTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldTColumn), Value, Me.dt760_001.E_OldTColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldU() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldUColumn), Me.dt760_001.E_OldUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldUColumn), Value, Me.dt760_001.E_OldUColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldW() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldWColumn), Me.dt760_001.E_OldWColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldWColumn), Value, Me.dt760_001.E_OldWColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldAC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldACColumn), Me.dt760_001.E_OldACColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldACColumn), Value, Me.dt760_001.E_OldACColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldFC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldFCColumn), Me.dt760_001.E_OldFCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldFCColumn), Value, Me.dt760_001.E_OldFCColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldEC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldECColumn), Me.dt760_001.E_OldECColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldECColumn), Value, Me.dt760_001.E_OldECColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldCE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldCEColumn), Me.dt760_001.E_OldCEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldCEColumn), Value, Me.dt760_001.E_OldCEColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldComp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldCompColumn), Me.dt760_001.E_OldCompColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldCompColumn), Value, Me.dt760_001.E_OldCompColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldSocNoOp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.E_OldSocNoOpColumn), Me.dt760_001.E_OldSocNoOpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.E_OldSocNoOpColumn), Value, Me.dt760_001.E_OldSocNoOpColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFisInt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodFisIntColumn), Me.dt760_001.CodFisIntColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.CodFisIntColumn), Value, Me.dt760_001.CodFisIntColumn.ColumnName)
            End Set
        End Property
        
        Public Property CognomeInt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CognomeIntColumn), Me.dt760_001.CognomeIntColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.CognomeIntColumn), Value, Me.dt760_001.CognomeIntColumn.ColumnName)
            End Set
        End Property
        
        Public Property NomeInt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.NomeIntColumn), Me.dt760_001.NomeIntColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.NomeIntColumn), Value, Me.dt760_001.NomeIntColumn.ColumnName)
            End Set
        End Property
        
        Public Property FirmaInt() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.FirmaIntColumn), Me.dt760_001.FirmaIntColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format( _
                        "Il valore {0} non e' un valore ammesso nel combo associato alla colonna FirmaInt della tabella 760_001", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt760_001.FirmaIntColumn), Value, Me.dt760_001.FirmaIntColumn.ColumnName)
            End Set
        End Property
        
        Public Property TitoloInt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.TitoloIntColumn), Me.dt760_001.TitoloIntColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.TitoloIntColumn), Value, Me.dt760_001.TitoloIntColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFisInt_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodFisInt_CNMColumn), Me.dt760_001.CodFisInt_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.CodFisInt_CNMColumn), Value, Me.dt760_001.CodFisInt_CNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property CognomeInt_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CognomeInt_CNMColumn), Me.dt760_001.CognomeInt_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.CognomeInt_CNMColumn), Value, Me.dt760_001.CognomeInt_CNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property NomeInt_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.NomeInt_CNMColumn), Me.dt760_001.NomeInt_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.NomeInt_CNMColumn), Value, Me.dt760_001.NomeInt_CNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property FirmaInt_CNM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.FirmaInt_CNMColumn), Me.dt760_001.FirmaInt_CNMColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format( _
                        "Il valore {0} non e' un valore ammesso nel combo associato alla colonna FirmaInt_CNM della tabella 760_001", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt760_001.FirmaInt_CNMColumn), Value, Me.dt760_001.FirmaInt_CNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property TitoloInt_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.TitoloInt_CNMColumn), Me.dt760_001.TitoloInt_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.TitoloInt_CNMColumn), Value, Me.dt760_001.TitoloInt_CNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFisInt_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodFisInt_IRAPColumn), Me.dt760_001.CodFisInt_IRAPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.CodFisInt_IRAPColumn), Value, Me.dt760_001.CodFisInt_IRAPColumn.ColumnName)
            End Set
        End Property
        
        Public Property CognomeInt_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CognomeInt_IRAPColumn), Me.dt760_001.CognomeInt_IRAPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.CognomeInt_IRAPColumn), Value, Me.dt760_001.CognomeInt_IRAPColumn.ColumnName)
            End Set
        End Property
        
        Public Property NomeInt_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.NomeInt_IRAPColumn), Me.dt760_001.NomeInt_IRAPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_001.NomeInt_IRAPColumn), Value, Me.dt760_001.NomeInt_IRAPColumn.ColumnName)
            End Set
        End Property
        
        Public Property FirmaInt_IRAP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.FirmaInt_IRAPColumn), Me.dt760_001.FirmaInt_IRAPColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format( _
                        "Il valore {0} non e' un valore ammesso nel combo associato alla colonna FirmaInt_IRAP della tabella 760_001", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(Me.dt760_001.FirmaInt_IRAPColumn), Value, Me.dt760_001.FirmaInt_IRAPColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
