Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_155Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property I_AccTot_Rid() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_AccTot_RidColumn), dt760_155.I_AccTot_RidColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.I_AccTot_RidColumn), Value, dt760_155.I_AccTot_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_AccTot_Rid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_AccTot_RidColumn), dt760_155.I_AccTot_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_IAccDov_Rid() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_IAccDov_RidColumn), dt760_155.I_IAccDov_RidColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.I_IAccDov_RidColumn), Value, dt760_155.I_IAccDov_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IAccDov_Rid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_IAccDov_RidColumn), dt760_155.I_IAccDov_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_IAccVers_Rid() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_IAccVers_RidColumn), dt760_155.I_IAccVers_RidColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.I_IAccVers_RidColumn), Value, dt760_155.I_IAccVers_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IAccVers_Rid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_IAccVers_RidColumn), dt760_155.I_IAccVers_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_IIAccDov_Rid() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_IIAccDov_RidColumn), dt760_155.I_IIAccDov_RidColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.I_IIAccDov_RidColumn), Value, dt760_155.I_IIAccDov_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IIAccDov_Rid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_IIAccDov_RidColumn), dt760_155.I_IIAccDov_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_IIAccVers_Rid() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_IIAccVers_RidColumn), dt760_155.I_IIAccVers_RidColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.I_IIAccVers_RidColumn), Value, dt760_155.I_IIAccVers_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IIAccVers_Rid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_IIAccVers_RidColumn), dt760_155.I_IIAccVers_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_CredUtil_Rid() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_CredUtil_RidColumn), dt760_155.I_CredUtil_RidColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.I_CredUtil_RidColumn), Value, dt760_155.I_CredUtil_RidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_CredUtil_Rid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_CredUtil_RidColumn), dt760_155.I_CredUtil_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CrTaxEti() As Long
            Get
                Return GetFieldlong(Me(dt760_155.CrTaxEtiColumn), dt760_155.CrTaxEtiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_155.CrTaxEtiColumn), Value, dt760_155.CrTaxEtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CrTaxEti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_155.CrTaxEtiColumn), dt760_155.CrTaxEtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CrTaxEtiUtiDimFlag() As Short
            Get
                Return GetFieldShort(Me(dt760_155.CrTaxEtiUtiDimFlagColumn), dt760_155.CrTaxEtiUtiDimFlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If ("0|1|2").Contains(Value.ToString) Then
                    SetField(Me(dt760_155.CrTaxEtiUtiDimFlagColumn), Value, dt760_155.CrTaxEtiUtiDimFlagColumn.ColumnName)
                Else
                    MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna CrTaxEtiUtiDimFlag della tabella 760_155")
                End If
            End Set
        End Property

        Public Property CrTaxEtiUtiDim() As Long
            Get
                Return GetFieldlong(Me(dt760_155.CrTaxEtiUtiDimColumn), dt760_155.CrTaxEtiUtiDimColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_155.CrTaxEtiUtiDimColumn), Value, dt760_155.CrTaxEtiUtiDimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CrTaxEtiUtiDim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_155.CrTaxEtiUtiDimColumn), dt760_155.CrTaxEtiUtiDimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CrTaxEtiUtiCom() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.CrTaxEtiUtiComColumn), dt760_155.CrTaxEtiUtiComColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.CrTaxEtiUtiComColumn), Value, dt760_155.CrTaxEtiUtiComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CrTaxEtiUtiCom(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.CrTaxEtiUtiComColumn), dt760_155.CrTaxEtiUtiComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CrTasSep() As Long
            Get
                Return GetFieldlong(Me(dt760_155.CrTasSepColumn), dt760_155.CrTasSepColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_155.CrTasSepColumn), Value, dt760_155.CrTasSepColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CrTasSep(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_155.CrTasSepColumn), dt760_155.CrTasSepColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CrTasSepUtiDimFlag() As Short
            Get
                Return GetFieldShort(Me(dt760_155.CrTasSepUtiDimFlagColumn), dt760_155.CrTasSepUtiDimFlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If ("0|1|2").Contains(Value.ToString) Then
                    SetField(Me(dt760_155.CrTasSepUtiDimFlagColumn), Value, dt760_155.CrTasSepUtiDimFlagColumn.ColumnName)
                Else
                    MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna CrTasSepUtiDimFlag della tabella 760_155")
                End If
            End Set
        End Property

        Public Property CrTasSepUtiDim() As Long
            Get
                Return GetFieldlong(Me(dt760_155.CrTasSepUtiDimColumn), dt760_155.CrTasSepUtiDimColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_155.CrTasSepUtiDimColumn), Value, dt760_155.CrTasSepUtiDimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CrTasSepUtiDim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_155.CrTasSepUtiDimColumn), dt760_155.CrTasSepUtiDimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CrTasSepUtiCom() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.CrTasSepUtiComColumn), dt760_155.CrTasSepUtiComColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.CrTasSepUtiComColumn), Value, dt760_155.CrTasSepUtiComColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CrTasSepUtiCom(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.CrTasSepUtiComColumn), dt760_155.CrTasSepUtiComColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_Q49Imposta() As Long
            Get
                Return GetFieldlong(Me(dt760_155.Q_Q49ImpostaColumn), dt760_155.Q_Q49ImpostaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_155.Q_Q49ImpostaColumn), Value, dt760_155.Q_Q49ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_Q49Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_155.Q_Q49ImpostaColumn), dt760_155.Q_Q49ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_Q49_CalcAcconti() As Short
            Get
                Return GetFieldShort(Me(dt760_155.Q_Q49_CalcAccontiColumn), dt760_155.Q_Q49_CalcAccontiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If ("0|1|2|3|4").Contains(Value.ToString) Then
                    SetField(Me(dt760_155.Q_Q49_CalcAccontiColumn), Value, dt760_155.Q_Q49_CalcAccontiColumn.ColumnName)
                Else
                    MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna Q_Q49_CalcAcconti della tabella 760_155")
                End If
            End Set
        End Property

        Public Property Q_Q49_AccTot() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.Q_Q49_AccTotColumn), dt760_155.Q_Q49_AccTotColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.Q_Q49_AccTotColumn), Value, dt760_155.Q_Q49_AccTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_Q49_AccTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.Q_Q49_AccTotColumn), dt760_155.Q_Q49_AccTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_Q49_IAccDov() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.Q_Q49_IAccDovColumn), dt760_155.Q_Q49_IAccDovColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.Q_Q49_IAccDovColumn), Value, dt760_155.Q_Q49_IAccDovColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
