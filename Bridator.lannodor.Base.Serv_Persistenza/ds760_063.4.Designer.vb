Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_063
    Inherits DataSetBase

    Partial Public Class _760_063Row
        Inherits DataRowBase

#Region "variabili"
#End Region

#Region "property base"
        Public Property Comma_Let() As String
            Get
                Return GetFieldString(Me(dt760_063.Comma_LetColumn), dt760_063.Comma_LetColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_063.Comma_LetColumn), Value, dt760_063.Comma_LetColumn.ColumnName)
            End Set
        End Property

        Public Property CodCar() As String
            Get
                Return GetFieldString(Me(dt760_063.CodCarColumn), dt760_063.CodCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_063.CodCarColumn), Value, dt760_063.CodCarColumn.ColumnName)
            End Set
        End Property

        Public Property CodForGiu() As String
            Get
                Return GetFieldString(Me(dt760_063.CodForGiuColumn), dt760_063.CodForGiuColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_063.CodForGiuColumn), Value, dt760_063.CodForGiuColumn.ColumnName)
            End Set
        End Property

        Public Property DimImpresa() As Short
            Get
                Return GetFieldShort(Me(dt760_063.DimImpresaColumn), dt760_063.DimImpresaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2|3|4|5".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna DimImpresa della tabella 760_063", Value.ToString))
                Else
                    SetField(Me(dt760_063.DimImpresaColumn), Value, dt760_063.DimImpresaColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CodAtt() As String
            Get
                Return GetFieldString(Me(dt760_063.CodAttColumn), dt760_063.CodAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_063.CodAttColumn), Value, dt760_063.CodAttColumn.ColumnName)
            End Set
        End Property

        Public Property Settore() As Short
            Get
                Return GetFieldShort(Me(dt760_063.SettoreColumn), dt760_063.SettoreColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2|3|4|5".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Settore della tabella 760_063", Value.ToString))
                Else
                    SetField(Me(dt760_063.SettoreColumn), Value, dt760_063.SettoreColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property TipoSIEG() As Short
            Get
                Return GetFieldShort(Me(dt760_063.TipoSIEGColumn), dt760_063.TipoSIEGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSIEG della tabella 760_063", Value.ToString))
                Else
                    SetField(Me(dt760_063.TipoSIEGColumn), Value, dt760_063.TipoSIEGColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Importo() As Long
            Get
                Return GetFieldlong(Me(dt760_063.ImportoColumn), dt760_063.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_063.ImportoColumn), Value, dt760_063.ImportoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_063.ImportoColumn), dt760_063.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DataIni() As String
            Get
                Return GetFieldString(Me(dt760_063.DataIniColumn), dt760_063.DataIniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_063.DataIniColumn), Value, dt760_063.DataIniColumn.ColumnName)
            End Set
        End Property

        Public Property DataFin() As String
            Get
                Return GetFieldString(Me(dt760_063.DataFinColumn), dt760_063.DataFinColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_063.DataFinColumn), Value, dt760_063.DataFinColumn.ColumnName)
            End Set
        End Property

        Public Property CodRegProg() As String
            Get
                Return GetFieldString(Me(dt760_063.CodRegProgColumn), dt760_063.CodRegProgColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_063.CodRegProgColumn), Value, dt760_063.CodRegProgColumn.ColumnName)
            End Set
        End Property

        Public Property CodCom() As String
            Get
                Return GetFieldString(Me(dt760_063.CodComColumn), dt760_063.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_063.CodComColumn), Value, dt760_063.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property Obbiettivo() As Short
            Get
                Return GetFieldShort(Me(dt760_063.ObbiettivoColumn), dt760_063.ObbiettivoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2|3|4".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Obbiettivo della tabella 760_063", Value.ToString))
                Else
                    SetField(Me(dt760_063.ObbiettivoColumn), Value, dt760_063.ObbiettivoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property TipologiaCosti() As Short
            Get
                Return GetFieldShort(Me(dt760_063.TipologiaCostiColumn), dt760_063.TipologiaCostiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipologiaCosti della tabella 760_063", Value.ToString))
                Else
                    SetField(Me(dt760_063.TipologiaCostiColumn), Value, dt760_063.TipologiaCostiColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CostiAgev() As Long
            Get
                Return GetFieldlong(Me(dt760_063.CostiAgevColumn), dt760_063.CostiAgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_063.CostiAgevColumn), Value, dt760_063.CostiAgevColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiAgev(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_063.CostiAgevColumn), dt760_063.CostiAgevColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IntAiuto() As Decimal
            Get
                Return GetFieldDec(Me(dt760_063.IntAiutoColumn), dt760_063.IntAiutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_063.IntAiutoColumn), Value, dt760_063.IntAiutoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IntAiuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_063.IntAiutoColumn), dt760_063.IntAiutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpAiutoSpet() As Long
            Get
                Return GetFieldlong(Me(dt760_063.ImpAiutoSpetColumn), dt760_063.ImpAiutoSpetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_063.ImpAiutoSpetColumn), Value, dt760_063.ImpAiutoSpetColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpAiutoSpet(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_063.ImpAiutoSpetColumn), dt760_063.ImpAiutoSpetColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumModRS402() As Short
            Get
                Return GetFieldShort(Me(dt760_063.NumModRS402Column), dt760_063.NumModRS402Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_063.NumModRS402Column), Value, dt760_063.NumModRS402Column.ColumnName)
            End Set
        End Property

        Public Property Ass_ImprUnica() As String
            Get
                Return GetFieldString(Me(dt760_063.Ass_ImprUnicaColumn), dt760_063.Ass_ImprUnicaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_063.Ass_ImprUnicaColumn), Value, dt760_063.Ass_ImprUnicaColumn.ColumnName)
            End Set
        End Property

        Public Property ParIva1() As String
            Get
                Return GetFieldString(Me(dt760_063.ParIva1Column), dt760_063.ParIva1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_063.ParIva1Column), Value, dt760_063.ParIva1Column.ColumnName)
            End Set
        End Property

        Public Property ParIva2() As String
            Get
                Return GetFieldString(Me(dt760_063.ParIva2Column), dt760_063.ParIva2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_063.ParIva2Column), Value, dt760_063.ParIva2Column.ColumnName)
            End Set
        End Property

        Public Property ParIva3() As String
            Get
                Return GetFieldString(Me(dt760_063.ParIva3Column), dt760_063.ParIva3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_063.ParIva3Column), Value, dt760_063.ParIva3Column.ColumnName)
            End Set
        End Property

        Public Property ParIva4() As String
            Get
                Return GetFieldString(Me(dt760_063.ParIva4Column), dt760_063.ParIva4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_063.ParIva4Column), Value, dt760_063.ParIva4Column.ColumnName)
            End Set
        End Property

        Public Property ParIva5() As String
            Get
                Return GetFieldString(Me(dt760_063.ParIva5Column), dt760_063.ParIva5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_063.ParIva5Column), Value, dt760_063.ParIva5Column.ColumnName)
            End Set
        End Property

        Public Property ParIva6() As String
            Get
                Return GetFieldString(Me(dt760_063.ParIva6Column), dt760_063.ParIva6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_063.ParIva6Column), Value, dt760_063.ParIva6Column.ColumnName)
            End Set
        End Property

        Public Property TotImpSpetUlt() As Long
            Get
                Return GetFieldlong(Me(dt760_063.TotImpSpetUltColumn), dt760_063.TotImpSpetUltColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_063.TotImpSpetUltColumn), Value, dt760_063.TotImpSpetUltColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpSpetUlt(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_063.TotImpSpetUltColumn), dt760_063.TotImpSpetUltColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region


    End Class

End Class
