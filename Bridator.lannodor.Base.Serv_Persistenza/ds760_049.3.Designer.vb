Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_049
    Inherits DataSetBase


    Partial Public Class _760_049Row
        Inherits DataRowBase

        Public Property IS97Totalec2_18(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IS97Totalec2_18Column), dt760_049.IS97Totalec2_18Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
            End Set
        End Property

        Public Property IS97Totalec2_19() As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IS97Totalec2_19Column), dt760_049.IS97Totalec2_19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_049.IS97Totalec2_19Column), Value, dt760_049.IS97Totalec2_19Column.ColumnName)
            End Set
        End Property

        Public Property IS97Totalec2_19(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IS97Totalec2_19Column), dt760_049.IS97Totalec2_19Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
            End Set
        End Property

        Public Property IS97Totalec2_20() As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IS97Totalec2_20Column), dt760_049.IS97Totalec2_20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_049.IS97Totalec2_20Column), Value, dt760_049.IS97Totalec2_20Column.ColumnName)
            End Set
        End Property

        Public Property IS97Totalec2_20(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IS97Totalec2_20Column), dt760_049.IS97Totalec2_20Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
            End Set
        End Property

        Public Property IS97Totalec2_21() As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IS97Totalec2_21Column), dt760_049.IS97Totalec2_21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_049.IS97Totalec2_21Column), Value, dt760_049.IS97Totalec2_21Column.ColumnName)
            End Set
        End Property

        Public Property IS97Totalec2_21(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IS97Totalec2_21Column), dt760_049.IS97Totalec2_21Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
            End Set
        End Property

        Public Property UtiCreIrap() As Int16

            Get
                Return GetFieldShort(Me(dt760_049.UtiCreIrapColumn), dt760_049.UtiCreIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Dim strControllo As String = "0|1|2|3|4|5|6"
                If strControllo.Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiCreIrap della tabella 760_049", Value.ToString))
                Else
                    SetField(Me(dt760_049.UtiCreIrapColumn), Value, dt760_049.UtiCreIrapColumn.ColumnName)
                End If
            End Set

        End Property


        Public Property ModCompInt() As Int16

            Get
                Return GetFieldShort(Me(dt760_049.ModCompIntColumn), dt760_049.ModCompIntColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Dim strControllo As String = "0|1|2"
                If strControllo.Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ModCompInt della tabella 760_049", Value.ToString))
                Else
                    SetField(Me(dt760_049.ModCompIntColumn), Value, dt760_049.ModCompIntColumn.ColumnName)
                End If
            End Set

        End Property

        Public Property IS90RecTassPlusv() As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IS90RecTassPlusvColumn), dt760_049.IS90RecTassPlusvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_049.IS90RecTassPlusvColumn), Value, dt760_049.IS90RecTassPlusvColumn.ColumnName)
            End Set
        End Property

        Public Property IS90RecTassPlusv(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_049.IS90RecTassPlusvColumn), dt760_049.IS90RecTassPlusvColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
            End Set
        End Property

        Public Property NumModIS201() As Int16
            Get
                Return GetFieldShort(Me(dt760_049.NumModIS201Column), dt760_049.NumModIS201Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_049.NumModIS201Column), Value, dt760_049.NumModIS201Column.ColumnName)
            End Set
        End Property

        Public Property NumModIS202() As Int16
            Get
                Return GetFieldShort(Me(dt760_049.NumModIS202Column), dt760_049.NumModIS202Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_049.NumModIS202Column), Value, dt760_049.NumModIS202Column.ColumnName)
            End Set
        End Property

        Public Property TotImpSpetUlt() As Int64
            Get
                Return GetFieldlong(Me(dt760_049.TotImpSpetUltColumn), dt760_049.TotImpSpetUltColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_049.TotImpSpetUltColumn), Value, dt760_049.TotImpSpetUltColumn.ColumnName)
            End Set
        End Property

        Public Property TotImpSpetUlt(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_049.TotImpSpetUltColumn), dt760_049.TotImpSpetUltColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
            End Set
        End Property

        Public Property NumRighiProg() As Int64
            Get
                Return GetFieldlong(Me(dt760_049.NumRighiProgColumn), dt760_049.NumRighiProgColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_049.NumRighiProgColumn), Value, dt760_049.NumRighiProgColumn.ColumnName)
            End Set
        End Property

        Public Property NumRighiProg(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_049.NumRighiProgColumn), dt760_049.NumRighiProgColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
            End Set
        End Property

        Public Property NumRighiUlt() As Int64
            Get
                Return GetFieldlong(Me(dt760_049.NumRighiUltColumn), dt760_049.NumRighiUltColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_049.NumRighiUltColumn), Value, dt760_049.NumRighiUltColumn.ColumnName)
            End Set
        End Property

        Public Property NumRighiUlt(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_049.NumRighiUltColumn), dt760_049.NumRighiUltColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
            End Set
        End Property

        Public Property TipoAiuto() As Int16

            Get
                Return GetFieldShort(Me(dt760_049.TipoAiutoColumn), dt760_049.TipoAiutoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Dim strControllo As String = "0|1|2|3|4|5"
                If strControllo.Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoAiuto della tabella 760_049", Value.ToString))
                Else
                    SetField(Me(dt760_049.TipoAiutoColumn), Value, dt760_049.TipoAiutoColumn.ColumnName)
                End If
            End Set

        End Property

        Public Property CodAiuto() As String
            Get
                Return GetFieldString(Me(dt760_049.CodAiutoColumn), dt760_049.CodAiutoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_049.CodAiutoColumn), Value, dt760_049.CodAiutoColumn.ColumnName)
            End Set
        End Property

        Public Property CodRegBase() As String
            Get
                Return GetFieldString(Me(dt760_049.CodRegBaseColumn), dt760_049.CodRegBaseColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_049.CodRegBaseColumn), Value, dt760_049.CodRegBaseColumn.ColumnName)
            End Set
        End Property

        Public Property Quadro() As Int16

            Get
                Return GetFieldShort(Me(dt760_049.QuadroColumn), dt760_049.QuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Dim strControllo As String = "0|1|2|3"
                If strControllo.Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Quadro della tabella 760_049", Value.ToString))
                Else
                    SetField(Me(dt760_049.QuadroColumn), Value, dt760_049.QuadroColumn.ColumnName)
                End If
            End Set

        End Property

        Public Property TipoNorma() As Int16

            Get
                Return GetFieldShort(Me(dt760_049.TipoNormaColumn), dt760_049.TipoNormaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Dim strControllo As String = "0|1|2|3|4|5"
                If strControllo.Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoNorma della tabella 760_049", Value.ToString))
                Else
                    SetField(Me(dt760_049.TipoNormaColumn), Value, dt760_049.TipoNormaColumn.ColumnName)
                End If
            End Set

        End Property

        Public Property Anno() As String
            Get
                Return GetFieldString(Me(dt760_049.AnnoColumn), dt760_049.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_049.AnnoColumn), Value, dt760_049.AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property Numero() As String
            Get
                Return GetFieldString(Me(dt760_049.NumeroColumn), dt760_049.NumeroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_049.NumeroColumn), Value, dt760_049.NumeroColumn.ColumnName)
            End Set
        End Property

        Public Property Articolo() As String
            Get
                Return GetFieldString(Me(dt760_049.ArticoloColumn), dt760_049.ArticoloColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_049.ArticoloColumn), Value, dt760_049.ArticoloColumn.ColumnName)
            End Set
        End Property

        Public Property Estensione() As Int16

            Get
                Return GetFieldShort(Me(dt760_049.EstensioneColumn), dt760_049.EstensioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Dim strControllo As String = "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31"
                If strControllo.Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Estensione della tabella 760_049", Value.ToString))
                Else
                    SetField(Me(dt760_049.EstensioneColumn), Value, dt760_049.EstensioneColumn.ColumnName)
                End If
            End Set

        End Property

        Public Property Comma_Num() As String
            Get
                Return GetFieldString(Me(dt760_049.Comma_NumColumn), dt760_049.Comma_NumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_049.Comma_NumColumn), Value, dt760_049.Comma_NumColumn.ColumnName)
            End Set
        End Property

        Public Property Comma_Est() As Int16

            Get
                Return GetFieldShort(Me(dt760_049.Comma_EstColumn), dt760_049.Comma_EstColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Dim strControllo As String = "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31"
                If strControllo.Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Comma_Est della tabella 760_049", Value.ToString))
                Else
                    SetField(Me(dt760_049.Comma_EstColumn), Value, dt760_049.Comma_EstColumn.ColumnName)
                End If
            End Set

        End Property

        Public Property Comma_Let() As String
            Get
                Return GetFieldString(Me(dt760_049.Comma_LetColumn), dt760_049.Comma_LetColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_049.Comma_LetColumn), Value, dt760_049.Comma_LetColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
