Partial Public Class dsAnagrafica760Prec
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property E_OldSocNoOp() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.E_OldSocNoOpColumn), dt760_001.E_OldSocNoOpColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.E_OldSocNoOpColumn), value, dt760_001.E_OldSocNoOpColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFisInt() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodFisIntColumn), dt760_001.CodFisIntColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.CodFisIntColumn), value, dt760_001.CodFisIntColumn.ColumnName)
            End Set
        End Property
        
        Public Property CognomeInt() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CognomeIntColumn), dt760_001.CognomeIntColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.CognomeIntColumn), value, dt760_001.CognomeIntColumn.ColumnName)
            End Set
        End Property
        
        Public Property NomeInt() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.NomeIntColumn), dt760_001.NomeIntColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.NomeIntColumn), value, dt760_001.NomeIntColumn.ColumnName)
            End Set
        End Property
        
        Public Property FirmaInt() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_001.FirmaIntColumn), dt760_001.FirmaIntColumn.ColumnName)
            End Get
            Set
                If Not ("0|1".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FirmaInt della tabella 760_001", value.ToString))
                Else
                    Me.SetField(Me(dt760_001.FirmaIntColumn), value, dt760_001.FirmaIntColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property TitoloInt() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.TitoloIntColumn), dt760_001.TitoloIntColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.TitoloIntColumn), value, dt760_001.TitoloIntColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFisInt_CNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodFisInt_CNMColumn), dt760_001.CodFisInt_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.CodFisInt_CNMColumn), value, dt760_001.CodFisInt_CNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property CognomeInt_CNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CognomeInt_CNMColumn), dt760_001.CognomeInt_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.CognomeInt_CNMColumn), value, dt760_001.CognomeInt_CNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property NomeInt_CNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.NomeInt_CNMColumn), dt760_001.NomeInt_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.NomeInt_CNMColumn), value, dt760_001.NomeInt_CNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property FirmaInt_CNM() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_001.FirmaInt_CNMColumn), dt760_001.FirmaInt_CNMColumn.ColumnName)
            End Get
            Set
                If Not ("0|1".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FirmaInt_CNM della tabella 760_001", value.ToString))
                Else
                    Me.SetField(Me(dt760_001.FirmaInt_CNMColumn), value, dt760_001.FirmaInt_CNMColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property TitoloInt_CNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.TitoloInt_CNMColumn), dt760_001.TitoloInt_CNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.TitoloInt_CNMColumn), value, dt760_001.TitoloInt_CNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodFisInt_IRAP() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodFisInt_IRAPColumn), dt760_001.CodFisInt_IRAPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.CodFisInt_IRAPColumn), value, dt760_001.CodFisInt_IRAPColumn.ColumnName)
            End Set
        End Property
        
        Public Property CognomeInt_IRAP() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CognomeInt_IRAPColumn), dt760_001.CognomeInt_IRAPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.CognomeInt_IRAPColumn), value, dt760_001.CognomeInt_IRAPColumn.ColumnName)
            End Set
        End Property
        
        Public Property NomeInt_IRAP() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.NomeInt_IRAPColumn), dt760_001.NomeInt_IRAPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.NomeInt_IRAPColumn), value, dt760_001.NomeInt_IRAPColumn.ColumnName)
            End Set
        End Property
        
        Public Property FirmaInt_IRAP() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_001.FirmaInt_IRAPColumn), dt760_001.FirmaInt_IRAPColumn.ColumnName)
            End Get
            Set
                If Not ("0|1".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FirmaInt_IRAP della tabella 760_001", value.ToString))
                Else
                    Me.SetField(Me(dt760_001.FirmaInt_IRAPColumn), value, dt760_001.FirmaInt_IRAPColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property TitoloInt_IRAP() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.TitoloInt_IRAPColumn), dt760_001.TitoloInt_IRAPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.TitoloInt_IRAPColumn), value, dt760_001.TitoloInt_IRAPColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldTR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.E_OldTRColumn), dt760_001.E_OldTRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.E_OldTRColumn), value, dt760_001.E_OldTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property E_OldAcconti() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.E_OldAccontiColumn), dt760_001.E_OldAccontiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.E_OldAccontiColumn), value, dt760_001.E_OldAccontiColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_OldTR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.S_OldTRColumn), dt760_001.S_OldTRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.S_OldTRColumn), value, dt760_001.S_OldTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_OldAcconti() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.S_OldAccontiColumn), dt760_001.S_OldAccontiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.S_OldAccontiColumn), value, dt760_001.S_OldAccontiColumn.ColumnName)
            End Set
        End Property
        
        Public Property ModVersEP() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_001.ModVersEPColumn), dt760_001.ModVersEPColumn.ColumnName)
            End Get
            Set
                If Not ("0|1|2".Contains(value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ModVersEP della tabella 760_001", value.ToString))
                Else
                    Me.SetField(Me(dt760_001.ModVersEPColumn), value, dt760_001.ModVersEPColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property VarLeg() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.VarLegColumn), dt760_001.VarLegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.VarLegColumn), value, dt760_001.VarLegColumn.ColumnName)
            End Set
        End Property
        
        Public Property VarFis() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.VarFisColumn), dt760_001.VarFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.VarFisColumn), value, dt760_001.VarFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property S_OldI_2() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.S_OldI_2Column), dt760_001.S_OldI_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.S_OldI_2Column), value, dt760_001.S_OldI_2Column.ColumnName)
            End Set
        End Property
        
        Public Property S_OldO_2() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.S_OldO_2Column), dt760_001.S_OldO_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.S_OldO_2Column), value, dt760_001.S_OldO_2Column.ColumnName)
            End Set
        End Property
        
        Public Property S_OldV_2() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.S_OldV_2Column), dt760_001.S_OldV_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.S_OldV_2Column), value, dt760_001.S_OldV_2Column.ColumnName)
            End Set
        End Property
        
        Public Property S_OldOP() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.S_OldOPColumn), dt760_001.S_OldOPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.S_OldOPColumn), value, dt760_001.S_OldOPColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
