' Extends the typed row class of the ds760_155 data set with strongly typed accessors for the
' cells of table 760_155. Each accessor reads through a GetField helper and writes through
' SetField, passing the row's current cell value and the column name taken from dt760_155. Decimal
' and Int64 columns come in pairs: a read/write property whose getter passes False, and a
' read-only overload that passes the caller's bolNegative flag straight through. The Short and
' String columns have a single read/write property with no flag. The Short columns W2_CalcCredIRES
' and W2_Calc_Acc are enumerated choices whose setters check the value against a fixed list before
' writing.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_155
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_155Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Reads Banche_IIAccDov as Decimal through GetFieldDec with the flag fixed at False. The
        ''' setter gives SetField the cell's current value, the new value and the column name, and
        ''' leaves whatever happens on write to that shared helper.
        ''' </summary>
        Public Property Banche_IIAccDov() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.Banche_IIAccDovColumn), dt760_155.Banche_IIAccDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_155.Banche_IIAccDovColumn), Value, dt760_155.Banche_IIAccDovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload on the same column. Calling it with False gives the same read as the
        ''' parameterless property, and True only changes what GetFieldDec is told. It has no
        ''' setter, so writes still go through the form above.
        ''' </summary>
        Public ReadOnly Property Banche_IIAccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.Banche_IIAccDovColumn), dt760_155.Banche_IIAccDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Banche_IAccDaVers() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.Banche_IAccDaVersColumn), dt760_155.Banche_IAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_155.Banche_IAccDaVersColumn), Value, dt760_155.Banche_IAccDaVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pairing as Banche_IIAccDov. Both forms must name Banche_IAccDaVersColumn, otherwise
        ''' the flagged and unflagged reads would come from different cells without any error.
        ''' </summary>
        Public ReadOnly Property Banche_IAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.Banche_IAccDaVersColumn), dt760_155.Banche_IAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Banche_IIAccDaVers() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.Banche_IIAccDaVersColumn), dt760_155.Banche_IIAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_155.Banche_IIAccDaVersColumn), Value, dt760_155.Banche_IIAccDaVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Banche_IIAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.Banche_IIAccDaVersColumn), dt760_155.Banche_IIAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' X_DaVersare and the DaVersare columns that follow repeat the Decimal pair pattern. When
        ''' adding a column of this kind, keep the read/write form and the flagged overload pointing
        ''' at the same dt760_155 column.
        ''' </summary>
        Public Property X_DaVersare() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.X_DaVersareColumn), dt760_155.X_DaVersareColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_155.X_DaVersareColumn), Value, dt760_155.X_DaVersareColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_DaVersare(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.X_DaVersareColumn), dt760_155.X_DaVersareColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_DaVersare() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.I_DaVersareColumn), dt760_155.I_DaVersareColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_155.I_DaVersareColumn), Value, dt760_155.I_DaVersareColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_DaVersare(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.I_DaVersareColumn), dt760_155.I_DaVersareColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_DaVersare_Magg() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.X_DaVersare_MaggColumn), dt760_155.X_DaVersare_MaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_155.X_DaVersare_MaggColumn), Value, dt760_155.X_DaVersare_MaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_DaVersare_Magg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.X_DaVersare_MaggColumn), dt760_155.X_DaVersare_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Banche_DaVersare() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.Banche_DaVersareColumn), dt760_155.Banche_DaVersareColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_155.Banche_DaVersareColumn), Value, dt760_155.Banche_DaVersareColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Banche_DaVersare(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.Banche_DaVersareColumn), dt760_155.Banche_DaVersareColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Q_Q49_DaVersare() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.Q_Q49_DaVersareColumn), dt760_155.Q_Q49_DaVersareColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_155.Q_Q49_DaVersareColumn), Value, dt760_155.Q_Q49_DaVersareColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_Q49_DaVersare(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.Q_Q49_DaVersareColumn), dt760_155.Q_Q49_DaVersareColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MS_DaVersare() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.MS_DaVersareColumn), dt760_155.MS_DaVersareColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_155.MS_DaVersareColumn), Value, dt760_155.MS_DaVersareColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MS_DaVersare(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.MS_DaVersareColumn), dt760_155.MS_DaVersareColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short column read through GetFieldShort, which takes no sign flag, so there is no
        ''' bolNegative overload here. The setter writes any Short value without a range check.
        ''' </summary>
        Public Property IIAccDL124_Calc() As Short
            Get
                Return GetFieldShort(Me.Item(dt760_155.IIAccDL124_CalcColumn), dt760_155.IIAccDL124_CalcColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me.Item(dt760_155.IIAccDL124_CalcColumn), Value, dt760_155.IIAccDL124_CalcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String column read through GetFieldString. The setter hands the value to SetField
        ''' unchanged, including Nothing.
        ''' </summary>
        Public Property IIAccDL124() As String
            Get
                Return GetFieldString(Me.Item(dt760_155.IIAccDL124Column), dt760_155.IIAccDL124Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(dt760_155.IIAccDL124Column), Value, dt760_155.IIAccDL124Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int64 column read through GetFieldlong, which receives the same third flag as
        ''' GetFieldDec. The read/write form fixes that flag at False.
        ''' </summary>
        Public Property W2_CreIRESDaRX() As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_155.W2_CreIRESDaRXColumn), dt760_155.W2_CreIRESDaRXColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(dt760_155.W2_CreIRESDaRXColumn), Value,
                         dt760_155.W2_CreIRESDaRXColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flagged overload of W2_CreIRESDaRX. It returns Int64 like its partner, so both
        ''' forms give whole numbers for this column.
        ''' </summary>
        Public ReadOnly Property W2_CreIRESDaRX(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_155.W2_CreIRESDaRXColumn), dt760_155.W2_CreIRESDaRXColumn.ColumnName,
                                    bolNegative)
            End Get
        End Property

        '+++COMMENTO[Il valore 0 = IRES x esercizio precedente=0,Il valore 1 = IRES x esercizi precedenti=1,Il valore 2 = Recupero speciale del 4% =2]+++
        Public Property W2_CalcCredIRES() As Short
            Get
                ' The getter applies no check. A value placed in the cell other than through this
                ' setter comes back exactly as stored.
                Return GetFieldShort(Me.Item(dt760_155.W2_CalcCredIRESColumn), dt760_155.W2_CalcCredIRESColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Allowed codes are tested as substrings of "0|1|2". Value.ToString never contains
                ' the bar, so only the exact strings 0, 1 and 2 match. For example, 2 gives "2"
                ' and is written, while 3 gives "3" and -1 gives "-1", neither of which is found.
                ' To add a choice, extend both this string and the list in the comment above.
                If Not "0|1|2".Contains(Value.ToString) Then
                    ' A rejected value is reported in a modal message box and nothing is written,
                    ' so the field keeps bridator previous value. No exception is raised, so the caller
                    ' carries on without knowing the assignment was dropped, and the call blocks
                    ' until the message is dismissed.
                    MsgBox(
                        String.Format(
                            "Il valore {0} non e' un valore ammesso nel combo associato alla colonna W2_CalcCredIRES della tabella 760_155",
                            Value.ToString))
                Else
                    ' Reached only for 0, 1 or 2, so any value written through this property is
                    ' one of the three listed codes.
                    SetField(Me.Item(dt760_155.W2_CalcCredIRESColumn), Value, dt760_155.W2_CalcCredIRESColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Another Int64 pair read through GetFieldlong, following the same scheme as
        ''' W2_CreIRESDaRX.
        ''' </summary>
        Public Property W2_CreDimAcc() As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_155.W2_CreDimAccColumn), dt760_155.W2_CreDimAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(dt760_155.W2_CreDimAccColumn), Value, dt760_155.W2_CreDimAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W2_CreDimAcc(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_155.W2_CreDimAccColumn), dt760_155.W2_CreDimAccColumn.ColumnName,
                                    bolNegative)
            End Get
        End Property

        '+++COMMENTO[Il valore 0 = Minimo Imponibile =0,Il valore 1 = Minimo Imposta =1,Il valore 2 = Minimo Imponibile + Imposta =2,Il valore 3 = Inserimento Manuale =3,Il valore 4 = Nessuna=4]+++
        Public Property W2_Calc_Acc() As Short
            Get
                ' Like W2_CalcCredIRES, the getter does not check the stored code against the
                ' allowed list.
                Return GetFieldShort(Me.Item(dt760_155.W2_Calc_AccColumn), dt760_155.W2_Calc_AccColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The same substring test, this time against five codes: 0 through 4 pass. So 4 is
                ' written, while 5 gives "5" and 10 gives "10", and neither appears, because every
                ' code in the list is a single digit between bars.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    ' The message embeds the rejected number through the {0} placeholder. The
                    ' column and table names in it are fixed literals, so renaming the column
                    ' means editing this text as well.
                    MsgBox(
                        String.Format(
                            "Il valore {0} non e' un valore ammesso nel combo associato alla colonna W2_Calc_Acc della tabella 760_155",
                            Value.ToString))
                Else
                    ' Writes only codes 0 through 4, matching the five choices listed above the
                    ' property.
                    SetField(Me.Item(dt760_155.W2_Calc_AccColumn), Value, dt760_155.W2_Calc_AccColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' W2_Imposta is stored as Int64 and read through GetFieldlong, even though the W2
        ''' accessors after it are Decimal.
        ''' </summary>
        Public Property W2_Imposta() As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_155.W2_ImpostaColumn), dt760_155.W2_ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(dt760_155.W2_ImpostaColumn), Value, dt760_155.W2_ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W2_Imposta(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(dt760_155.W2_ImpostaColumn), dt760_155.W2_ImpostaColumn.ColumnName,
                                    bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' W2_AccTot, W2_IAcc and W2_IAccDaVers return to Decimal through GetFieldDec. Code that
        ''' combines them with W2_Imposta or W2_CreDimAcc therefore mixes Decimal and Int64 values.
        ''' </summary>
        Public Property W2_AccTot() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.W2_AccTotColumn), dt760_155.W2_AccTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_155.W2_AccTotColumn), Value, dt760_155.W2_AccTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W2_AccTot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.W2_AccTotColumn), dt760_155.W2_AccTotColumn.ColumnName,
                                   bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal pair for W2_IAcc. The getter passes False, exactly as the flagged overload below
        ''' does when called with False.
        ''' </summary>
        Public Property W2_IAcc() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.W2_IAccColumn), dt760_155.W2_IAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_155.W2_IAccColumn), Value, dt760_155.W2_IAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W2_IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.W2_IAccColumn), dt760_155.W2_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W2_IAccDaVers() As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.W2_IAccDaVersColumn), dt760_155.W2_IAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(dt760_155.W2_IAccDaVersColumn), Value, dt760_155.W2_IAccDaVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged overload for W2_IAccDaVers. Like every overload in this class it is read-only,
        ''' so the bolNegative form can never be used to write a value.
        ''' </summary>
        Public ReadOnly Property W2_IAccDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(dt760_155.W2_IAccDaVersColumn), dt760_155.W2_IAccDaVersColumn.ColumnName,
                                   bolNegative)
            End Get
        End Property

    End Class

End Class
