Option Strict Off
Option Explicit On


Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_155Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property Q_Q49_IAccDov(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Q_Q49_IAccDovColumn), Me.dt760_155.Q_Q49_IAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_Q49_IIAccDov() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Q_Q49_IIAccDovColumn), Me.dt760_155.Q_Q49_IIAccDovColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Q_Q49_IIAccDovColumn), value, Me.dt760_155.Q_Q49_IIAccDovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_Q49_IIAccDov(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Q_Q49_IIAccDovColumn), Me.dt760_155.Q_Q49_IIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MS_ImpDov() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.MS_ImpDovColumn), Me.dt760_155.MS_ImpDovColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.MS_ImpDovColumn), value, Me.dt760_155.MS_ImpDovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MS_ImpDov(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.MS_ImpDovColumn), Me.dt760_155.MS_ImpDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MS_Calc_Acc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_155.MS_Calc_AccColumn), Me.dt760_155.MS_Calc_AccColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna MS_Calc_Acc della tabella 760_155", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_155.MS_Calc_AccColumn), value, Me.dt760_155.MS_Calc_AccColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property MS_AccTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.MS_AccTotColumn), Me.dt760_155.MS_AccTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.MS_AccTotColumn), value, Me.dt760_155.MS_AccTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MS_AccTot(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.MS_AccTotColumn), Me.dt760_155.MS_AccTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MS_IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.MS_IAccColumn), Me.dt760_155.MS_IAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.MS_IAccColumn), value, Me.dt760_155.MS_IAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MS_IAcc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.MS_IAccColumn), Me.dt760_155.MS_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MS_IIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.MS_IIAccColumn), Me.dt760_155.MS_IIAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.MS_IIAccColumn), value, Me.dt760_155.MS_IIAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MS_IIAcc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.MS_IIAccColumn), Me.dt760_155.MS_IIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property X_TotCreF24_RU() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_TotCreF24_RUColumn), Me.dt760_155.X_TotCreF24_RUColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_TotCreF24_RUColumn), value, Me.dt760_155.X_TotCreF24_RUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property X_TotCreF24_RU(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_TotCreF24_RUColumn), Me.dt760_155.X_TotCreF24_RUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_Q49_IAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Q_Q49_IAccDaVersColumn), Me.dt760_155.Q_Q49_IAccDaVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Q_Q49_IAccDaVersColumn), value, Me.dt760_155.Q_Q49_IAccDaVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_Q49_IAccDaVers(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Q_Q49_IAccDaVersColumn), Me.dt760_155.Q_Q49_IAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_Q49_IIAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Q_Q49_IIAccDaVersColumn), Me.dt760_155.Q_Q49_IIAccDaVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Q_Q49_IIAccDaVersColumn), value, Me.dt760_155.Q_Q49_IIAccDaVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_Q49_IIAccDaVers(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Q_Q49_IIAccDaVersColumn), Me.dt760_155.Q_Q49_IIAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MS_IAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.MS_IAccDaVersColumn), Me.dt760_155.MS_IAccDaVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.MS_IAccDaVersColumn), value, Me.dt760_155.MS_IAccDaVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MS_IAccDaVers(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.MS_IAccDaVersColumn), Me.dt760_155.MS_IAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property MS_IIAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.MS_IIAccDaVersColumn), Me.dt760_155.MS_IIAccDaVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.MS_IIAccDaVersColumn), value, Me.dt760_155.MS_IIAccDaVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property MS_IIAccDaVers(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.MS_IIAccDaVersColumn), Me.dt760_155.MS_IIAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property I_TotImpRid_Rid() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.I_TotImpRid_RidColumn), Me.dt760_155.I_TotImpRid_RidColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.I_TotImpRid_RidColumn), value, Me.dt760_155.I_TotImpRid_RidColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property I_TotImpRid_Rid(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.I_TotImpRid_RidColumn), Me.dt760_155.I_TotImpRid_RidColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CrAdBanche() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.CrAdBancheColumn), Me.dt760_155.CrAdBancheColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.CrAdBancheColumn), value, Me.dt760_155.CrAdBancheColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CrAdBanche(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.CrAdBancheColumn), Me.dt760_155.CrAdBancheColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CrAdBancheUtiDimFlag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_155.CrAdBancheUtiDimFlagColumn), Me.dt760_155.CrAdBancheUtiDimFlagColumn.ColumnName)
            End Get
            Set
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CrAdBancheUtiDimFlag della tabella 760_155", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_155.CrAdBancheUtiDimFlagColumn), value, Me.dt760_155.CrAdBancheUtiDimFlagColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property CrAdBancheUtiDim() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.CrAdBancheUtiDimColumn), Me.dt760_155.CrAdBancheUtiDimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.CrAdBancheUtiDimColumn), value, Me.dt760_155.CrAdBancheUtiDimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CrAdBancheUtiDim(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.CrAdBancheUtiDimColumn), Me.dt760_155.CrAdBancheUtiDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CrAdBancheUtiCom() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.CrAdBancheUtiComColumn), Me.dt760_155.CrAdBancheUtiComColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.CrAdBancheUtiComColumn), value, Me.dt760_155.CrAdBancheUtiComColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CrAdBancheUtiCom(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.CrAdBancheUtiComColumn), Me.dt760_155.CrAdBancheUtiComColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BancheImpDov() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.BancheImpDovColumn), Me.dt760_155.BancheImpDovColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.BancheImpDovColumn), value, Me.dt760_155.BancheImpDovColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BancheImpDov(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.BancheImpDovColumn), Me.dt760_155.BancheImpDovColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
