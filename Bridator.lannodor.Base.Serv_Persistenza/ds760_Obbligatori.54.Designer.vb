Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_155Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        '''<summary>
        '''Rappresenta il valore dell'elemento BANCHE_CALCACCONTI nella tabella 760_155
        '''</summary>
        Public Property Banche_CalcAcconti() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_155.Banche_CalcAccontiColumn), Me.dt760_155.Banche_CalcAccontiColumn.ColumnName)
            End Get
            Set
                Dim valore760_155BancheCalcAcconti As String = "0|1|2|3|4"
                If Not (valore760_155BancheCalcAcconti.Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Banche_CalcAcconti della tabella 760_155", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_155.Banche_CalcAccontiColumn), value, Me.dt760_155.Banche_CalcAccontiColumn.ColumnName)
                End If
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento BANCHE_ACCTOT nella tabella 760_155
        '''</summary>
        Public Property Banche_AccTot() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_AccTotColumn), Me.dt760_155.Banche_AccTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Banche_AccTotColumn), value, Me.dt760_155.Banche_AccTotColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento BANCHE_ACCTOT nella tabella 760_155 che gestisce il valore negativo in XML
        '''</summary>
        Public ReadOnly Property Banche_AccTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_AccTotColumn), Me.dt760_155.Banche_AccTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento BANCHE_IACCDOV nella tabella 760_155
        '''</summary>
        Public Property Banche_IAccDov() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_IAccDovColumn), Me.dt760_155.Banche_IAccDovColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Banche_IAccDovColumn), value, Me.dt760_155.Banche_IAccDovColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento BANCHE_IACCDOV nella tabella 760_155 che gestisce il valore negativo in XML
        '''</summary>
        Public ReadOnly Property Banche_IAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_IAccDovColumn), Me.dt760_155.Banche_IAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento BANCHE_IIACCDOV nella tabella 760_155
        '''</summary>
        Public Property Banche_IIAccDov() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_IIAccDovColumn), Me.dt760_155.Banche_IIAccDovColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Banche_IIAccDovColumn), value, Me.dt760_155.Banche_IIAccDovColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento BANCHE_IIACCDOV nella tabella 760_155 che gestisce il valore negativo in XML
        '''</summary>
        Public ReadOnly Property Banche_IIAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_IIAccDovColumn), Me.dt760_155.Banche_IIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento BANCHE_IACCDAVERS nella tabella 760_155
        '''</summary>
        Public Property Banche_IAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_IAccDaVersColumn), Me.dt760_155.Banche_IAccDaVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Banche_IAccDaVersColumn), value, Me.dt760_155.Banche_IAccDaVersColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento BANCHE_IACCDAVERS nella tabella 760_155 che gestisce il valore negativo in XML
        '''</summary>
        Public ReadOnly Property Banche_IAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_IAccDaVersColumn), Me.dt760_155.Banche_IAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento BANCHE_IIACCDAVERS nella tabella 760_155
        '''</summary>
        Public Property Banche_IIAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_IIAccDaVersColumn), Me.dt760_155.Banche_IIAccDaVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Banche_IIAccDaVersColumn), value, Me.dt760_155.Banche_IIAccDaVersColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento BANCHE_IIACCDAVERS nella tabella 760_155 che gestisce il valore negativo in XML
        '''</summary>
        Public ReadOnly Property Banche_IIAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_IIAccDaVersColumn), Me.dt760_155.Banche_IIAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento X_DAVERSARE nella tabella 760_155
        '''</summary>
        Public Property X_DaVersare() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_DaVersareColumn), Me.dt760_155.X_DaVersareColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_DaVersareColumn), value, Me.dt760_155.X_DaVersareColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento X_DAVERSARE nella tabella 760_155 che gestisce il valore negativo in XML
        '''</summary>
        Public ReadOnly Property X_DaVersare(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_DaVersareColumn), Me.dt760_155.X_DaVersareColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento I_DAVERSARE nella tabella 760_155
        '''</summary>
        Public Property I_DaVersare() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.I_DaVersareColumn), Me.dt760_155.I_DaVersareColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.I_DaVersareColumn), value, Me.dt760_155.I_DaVersareColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento I_DAVERSARE nella tabella 760_155 che gestisce il valore negativo in XML
        '''</summary>
        Public ReadOnly Property I_DaVersare(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.I_DaVersareColumn), Me.dt760_155.I_DaVersareColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento X_DAVERSARE_MAGG nella tabella 760_155
        '''</summary>
        Public Property X_DaVersare_Magg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_DaVersare_MaggColumn), Me.dt760_155.X_DaVersare_MaggColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.X_DaVersare_MaggColumn), value, Me.dt760_155.X_DaVersare_MaggColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento X_DAVERSARE_MAGG nella tabella 760_155 che gestisce il valore negativo in XML
        '''</summary>
        Public ReadOnly Property X_DaVersare_Magg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.X_DaVersare_MaggColumn), Me.dt760_155.X_DaVersare_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento BANCHE_DAVERSARE nella tabella 760_155
        '''</summary>
        Public Property Banche_DaVersare() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_DaVersareColumn), Me.dt760_155.Banche_DaVersareColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Banche_DaVersareColumn), value, Me.dt760_155.Banche_DaVersareColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento BANCHE_DAVERSARE nella tabella 760_155 che gestisce il valore negativo in XML
        '''</summary>
        Public ReadOnly Property Banche_DaVersare(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Banche_DaVersareColumn), Me.dt760_155.Banche_DaVersareColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento Q_Q49_DAVERSARE nella tabella 760_155
        '''</summary>
        Public Property Q_Q49_DaVersare() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Q_Q49_DaVersareColumn), Me.dt760_155.Q_Q49_DaVersareColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.Q_Q49_DaVersareColumn), value, Me.dt760_155.Q_Q49_DaVersareColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento Q_Q49_DAVERSARE nella tabella 760_155 che gestisce il valore negativo in XML
        '''</summary>
        Public ReadOnly Property Q_Q49_DaVersare(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.Q_Q49_DaVersareColumn), Me.dt760_155.Q_Q49_DaVersareColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento MS_DAVERSARE nella tabella 760_155
        '''</summary>
        Public Property MS_DaVersare() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.MS_DaVersareColumn), Me.dt760_155.MS_DaVersareColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.MS_DaVersareColumn), value, Me.dt760_155.MS_DaVersareColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento MS_DAVERSARE nella tabella 760_155 che gestisce il valore negativo in XML
        '''</summary>
        Public ReadOnly Property MS_DaVersare(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_155.MS_DaVersareColumn), Me.dt760_155.MS_DaVersareColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento IIACCDL124_CALC nella tabella 760_155
        '''</summary>
        Public Property IIAccDL124_Calc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_155.IIAccDL124_CalcColumn), Me.dt760_155.IIAccDL124_CalcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.IIAccDL124_CalcColumn), value, Me.dt760_155.IIAccDL124_CalcColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento IIACCDL124 nella tabella 760_155
        '''</summary>
        Public Property IIAccDL124() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_155.IIAccDL124Column), Me.dt760_155.IIAccDL124Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.IIAccDL124Column), value, Me.dt760_155.IIAccDL124Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento W2_CREIRESDARX nella tabella 760_155
        '''</summary>
        Public Property W2_CreIRESDaRX() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.W2_CreIRESDaRXColumn), Me.dt760_155.W2_CreIRESDaRXColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.W2_CreIRESDaRXColumn), value, Me.dt760_155.W2_CreIRESDaRXColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento W2_CREIRESDARX nella tabella 760_155 che gestisce il valore negativo in XML
        '''</summary>
        Public ReadOnly Property W2_CreIRESDaRX(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.W2_CreIRESDaRXColumn), Me.dt760_155.W2_CreIRESDaRXColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento W2_CALCCREDIRES nella tabella 760_155
        '''</summary>
        Public Property W2_CalcCredIRES() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_155.W2_CalcCredIRESColumn), Me.dt760_155.W2_CalcCredIRESColumn.ColumnName)
            End Get
            Set
                Dim valore760_155W2CalcCredIRES As String = "0|1|2"
                If Not (valore760_155W2CalcCredIRES.Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna W2_CalcCredIRES della tabella 760_155", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_155.W2_CalcCredIRESColumn), value, Me.dt760_155.W2_CalcCredIRESColumn.ColumnName)
                End If
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento W2_CREDIMACC nella tabella 760_155
        '''</summary>
        Public Property W2_CreDimAcc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.W2_CreDimAccColumn), Me.dt760_155.W2_CreDimAccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.W2_CreDimAccColumn), value, Me.dt760_155.W2_CreDimAccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento W2_CREDIMACC nella tabella 760_155 che gestisce il valore negativo in XML
        '''</summary>
        Public ReadOnly Property W2_CreDimAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.W2_CreDimAccColumn), Me.dt760_155.W2_CreDimAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento W2_CALC_ACC nella tabella 760_155
        '''</summary>
        Public Property W2_Calc_Acc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_155.W2_Calc_AccColumn), Me.dt760_155.W2_Calc_AccColumn.ColumnName)
            End Get
            Set
                Dim valore760_155W2CalcAcc As String = "0|1|2|3|4"
                If Not (valore760_155W2CalcAcc.Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna W2_Calc_Acc della tabella 760_155", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_155.W2_Calc_AccColumn), value, Me.dt760_155.W2_Calc_AccColumn.ColumnName)
                End If
            End Set
        End Property
        
        '''<summary>
        '''Rappresenta il valore dell'elemento W2_IMPOSTA nella tabella 760_155
        '''</summary>
        Public Property W2_Imposta() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_155.W2_ImpostaColumn), Me.dt760_155.W2_ImpostaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_155.W2_ImpostaColumn), value, Me.dt760_155.W2_ImpostaColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
