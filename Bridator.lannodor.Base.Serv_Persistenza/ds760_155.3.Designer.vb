Option Explicit On
Option Strict On
Option Infer Off

Partial Public Class ds760_155
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_155Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property W2_IIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W2_IIAccColumn), dt760_155.W2_IIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_155.W2_IIAccColumn), value, dt760_155.W2_IIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W2_IIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W2_IIAccColumn), dt760_155.W2_IIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W2_IIAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W2_IIAccDaVersColumn), dt760_155.W2_IIAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_155.W2_IIAccDaVersColumn), value, dt760_155.W2_IIAccDaVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W2_IIAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W2_IIAccDaVersColumn), dt760_155.W2_IIAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W2_IrpCre() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W2_IrpCreColumn), dt760_155.W2_IrpCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_155.W2_IrpCreColumn), value, dt760_155.W2_IrpCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W2_IrpCre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W2_IrpCreColumn), dt760_155.W2_IrpCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W_CreIRESDaRX() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_155.W_CreIRESDaRXColumn), dt760_155.W_CreIRESDaRXColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_155.W_CreIRESDaRXColumn), value, dt760_155.W_CreIRESDaRXColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W_CreIRESDaRX(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_155.W_CreIRESDaRXColumn), dt760_155.W_CreIRESDaRXColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W_CalcCredIRES() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_155.W_CalcCredIRESColumn), dt760_155.W_CalcCredIRESColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna W_CalcCredIRES della tabella 760_155", value.ToString()))
                    Exit Property
                End If
                Me.SetField(Me.Item(Me.dt760_155.W_CalcCredIRESColumn), value, dt760_155.W_CalcCredIRESColumn.ColumnName)
            End Set
        End Property

        Public Property W_CreDimAcc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_155.W_CreDimAccColumn), dt760_155.W_CreDimAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_155.W_CreDimAccColumn), value, dt760_155.W_CreDimAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W_CreDimAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_155.W_CreDimAccColumn), dt760_155.W_CreDimAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W_Calc_Acc() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_155.W_Calc_AccColumn), dt760_155.W_Calc_AccColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3|4".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna W_Calc_Acc della tabella 760_155", value.ToString()))
                    Exit Property
                End If
                Me.SetField(Me.Item(Me.dt760_155.W_Calc_AccColumn), value, dt760_155.W_Calc_AccColumn.ColumnName)
            End Set
        End Property

        Public Property W_Imposta() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_155.W_ImpostaColumn), dt760_155.W_ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_155.W_ImpostaColumn), value, dt760_155.W_ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W_Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_155.W_ImpostaColumn), dt760_155.W_ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W_AccTot() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W_AccTotColumn), dt760_155.W_AccTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_155.W_AccTotColumn), value, dt760_155.W_AccTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W_AccTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W_AccTotColumn), dt760_155.W_AccTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W_IAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W_IAccColumn), dt760_155.W_IAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_155.W_IAccColumn), value, dt760_155.W_IAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W_IAccColumn), dt760_155.W_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W_IAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W_IAccDaVersColumn), dt760_155.W_IAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_155.W_IAccDaVersColumn), value, dt760_155.W_IAccDaVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W_IAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W_IAccDaVersColumn), dt760_155.W_IAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W_IIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W_IIAccColumn), dt760_155.W_IIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_155.W_IIAccColumn), value, dt760_155.W_IIAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W_IIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W_IIAccColumn), dt760_155.W_IIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W_IIAccDaVers() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W_IIAccDaVersColumn), dt760_155.W_IIAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_155.W_IIAccDaVersColumn), value, dt760_155.W_IIAccDaVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W_IIAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W_IIAccDaVersColumn), dt760_155.W_IIAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W_IrpCre() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W_IrpCreColumn), dt760_155.W_IrpCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_155.W_IrpCreColumn), value, dt760_155.W_IrpCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W_IrpCre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W_IrpCreColumn), dt760_155.W_IrpCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W2_DaVersare() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W2_DaVersareColumn), dt760_155.W2_DaVersareColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_155.W2_DaVersareColumn), value, dt760_155.W2_DaVersareColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W2_DaVersare(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W2_DaVersareColumn), dt760_155.W2_DaVersareColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W_DaVersare() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W_DaVersareColumn), dt760_155.W_DaVersareColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_155.W_DaVersareColumn), value, dt760_155.W_DaVersareColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W_DaVersare(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.W_DaVersareColumn), dt760_155.W_DaVersareColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_Acc1_Vers() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_155.X_Acc1_VersColumn), dt760_155.X_Acc1_VersColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt760_155.X_Acc1_VersColumn), value, dt760_155.X_Acc1_VersColumn.ColumnName)
            End Set
        End Property

        Public Property X_Ridetermina_I() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_155.X_Ridetermina_IColumn), dt760_155.X_Ridetermina_IColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt760_155.X_Ridetermina_IColumn), value, dt760_155.X_Ridetermina_IColumn.ColumnName)
            End Set
        End Property

        Public Property X_Ridetermina() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_155.X_RideterminaColumn), dt760_155.X_RideterminaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt760_155.X_RideterminaColumn), value, dt760_155.X_RideterminaColumn.ColumnName)
            End Set
        End Property

        Public Property X_AccRid() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.X_AccRidColumn), dt760_155.X_AccRidColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_155.X_AccRidColumn), value, dt760_155.X_AccRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_AccRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_155.X_AccRidColumn), dt760_155.X_AccRidColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
