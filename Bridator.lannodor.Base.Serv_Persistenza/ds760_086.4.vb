' Typed row access for the 760_086 table. Each property reads or writes exactly one column through
' the base row helpers, passing the column's current cell value together with the column name.
' Text, short and decimal columns use GetFieldString, GetFieldShort and GetFieldDec respectively,
' and every setter goes through SetField. Each decimal column also has a read-only overload that
' forwards a caller-supplied bolNegative flag to GetFieldDec. The parameterless decimal getters
' always pass False. Calcolo is the only setter here that checks its value before storing it.
Partial Public Class ds760_086
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_086Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase



        ''' <summary>
        ''' Text column. Reads pass both the cell value and the column name to GetFieldString, so
        ''' any conversion of a missing value happens in that helper rather than here.
        ''' </summary>
        Public Property Scaricato() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_086.ScaricatoColumn), Me.dt760_086.ScaricatoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' No check is made on the incoming string; the current cell value, the new value
                ' and the column name are all handed to SetField, which decides how to store it.
                Me.SetField(Me.Item(Me.dt760_086.ScaricatoColumn), value, Me.dt760_086.ScaricatoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Short-typed column whose setter restricts values to 0, 1 and 2. The getter applies no
        ''' such restriction, so a value already in the row from elsewhere is returned as is.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_086.CalcoloColumn), Me.dt760_086.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' This is a substring test against the literal "0|1|2", not a list lookup. Tracing
                ' cases: 1 gives "1", found, so it is stored; 3 gives "3", not found; 12 gives
                ' "12", not a substring because a pipe separates the digits; -1 gives "-1", and
                ' "-" never occurs. Only 0, 1 and 2 pass.
                If Not "0|1|2".Contains(value.ToString) Then
                    ' A rejected value is never stored, and the column keeps bridator previous value.
                    ' The setter shows a modal message box, which waits until the user dismisses
                    ' it, and then returns normally without throwing. A caller therefore cannot
                    ' tell from the call alone that the assignment was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_086", _
                                       value.ToString))
                Else
                    ' Reached only for 0, 1 or 2, and stored the same way as every other column.
                    Me.SetField(Me.Item(Me.dt760_086.CalcoloColumn), value, Me.dt760_086.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' The parameterless getter fixes the flag to False, so A_Base and A_Base(False) always
        ''' return the same value.
        ''' </summary>
        Public Property A_Base() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_BaseColumn), Me.dt760_086.A_BaseColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Decimal setters take no flag. The flag only affects reads, so every write goes
                ' through this single path.
                Me.SetField(Me.Item(Me.dt760_086.A_BaseColumn), value, Me.dt760_086.A_BaseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards the caller's bolNegative unchanged to GetFieldDec. It
        ''' shares the column and the setter with the property above.
        ''' </summary>
        Public ReadOnly Property A_Base(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_BaseColumn), Me.dt760_086.A_BaseColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Stored independently. Setting A_Base or any other amount in this class never updates
        ''' A_Totale, so callers must keep related totals consistent themselves.
        ''' </summary>
        Public Property A_Totale() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_TotaleColumn), Me.dt760_086.A_TotaleColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.A_TotaleColumn), value, Me.dt760_086.A_TotaleColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same flag pass-through as the other read-only decimal overloads; A_Totale(False) equals
        ''' A_Totale.
        ''' </summary>
        Public ReadOnly Property A_Totale(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_TotaleColumn), Me.dt760_086.A_TotaleColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Short column with no range check, unlike Calcolo, so any Short value reaches SetField.
        ''' It has no flagged overload because GetFieldShort takes no flag.
        ''' </summary>
        Public Property A_NumTotQuaComp() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_086.A_NumTotQuaCompColumn), Me.dt760_086.A_NumTotQuaCompColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dt760_086.A_NumTotQuaCompColumn), value, Me.dt760_086.A_NumTotQuaCompColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Decimal column read with the flag fixed to False; the value is not derived from any
        ''' other column in this row.
        ''' </summary>
        Public Property A_Tariffa() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_TariffaColumn), Me.dt760_086.A_TariffaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.A_TariffaColumn), value, Me.dt760_086.A_TariffaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative to GetFieldDec for the same A_Tariffa column.
        ''' </summary>
        Public ReadOnly Property A_Tariffa(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_TariffaColumn), Me.dt760_086.A_TariffaColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Held as its own column. Nothing here multiplies A_Tariffa by A_NumTotQuaComp or derives
        ''' this amount from any other field.
        ''' </summary>
        Public Property A_Compenso() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_CompensoColumn), Me.dt760_086.A_CompensoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.A_CompensoColumn), value, Me.dt760_086.A_CompensoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of the A_Compenso column, with the same column name passed along.
        ''' </summary>
        Public ReadOnly Property A_Compenso(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_CompensoColumn), Me.dt760_086.A_CompensoColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Plain decimal column following the shared pattern: read with False, written through
        ''' SetField.
        ''' </summary>
        Public Property A_ImpQuoStudi() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_ImpQuoStudiColumn), Me.dt760_086.A_ImpQuoStudiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.A_ImpQuoStudiColumn), value, Me.dt760_086.A_ImpQuoStudiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of A_ImpQuoStudi; no setter, so writes use the parameterless property.
        ''' </summary>
        Public ReadOnly Property A_ImpQuoStudi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_ImpQuoStudiColumn), Me.dt760_086.A_ImpQuoStudiColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property A_IresIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_IresIAccColumn), Me.dt760_086.A_IresIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.A_IresIAccColumn), value, Me.dt760_086.A_IresIAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes the caller's flag through for A_IresIAcc.
        ''' </summary>
        Public ReadOnly Property A_IresIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_IresIAccColumn), Me.dt760_086.A_IresIAccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Independent column; its value is never combined with A_IresIAcc here.
        ''' </summary>
        Public Property A_IresIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_IresIIAccColumn), Me.dt760_086.A_IresIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.A_IresIIAccColumn), value, Me.dt760_086.A_IresIIAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of A_IresIIAcc.
        ''' </summary>
        Public ReadOnly Property A_IresIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_IresIIAccColumn), Me.dt760_086.A_IresIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same accessor shape as the Ires pair, bound to its own column object and name.
        ''' </summary>
        Public Property A_IrapIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_IrapIAccColumn), Me.dt760_086.A_IrapIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.A_IrapIAccColumn), value, Me.dt760_086.A_IrapIAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of A_IrapIAcc.
        ''' </summary>
        Public ReadOnly Property A_IrapIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_IrapIAccColumn), Me.dt760_086.A_IrapIAccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Separate column from A_IrapIAcc, read with the flag fixed to False.
        ''' </summary>
        Public Property A_IrapIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_IrapIIAccColumn), Me.dt760_086.A_IrapIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.A_IrapIIAccColumn), value, Me.dt760_086.A_IrapIIAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of A_IrapIIAcc.
        ''' </summary>
        Public ReadOnly Property A_IrapIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_IrapIIAccColumn), Me.dt760_086.A_IrapIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Decimal column with no validation on write; any Decimal is passed to SetField.
        ''' </summary>
        Public Property A_MaggIresIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_MaggIresIAccColumn), Me.dt760_086.A_MaggIresIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.A_MaggIresIAccColumn), value, Me.dt760_086.A_MaggIresIAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of A_MaggIresIAcc.
        ''' </summary>
        Public ReadOnly Property A_MaggIresIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_MaggIresIAccColumn), Me.dt760_086.A_MaggIresIAccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Independent of A_MaggIresIAcc; each has its own column.
        ''' </summary>
        Public Property A_MaggIresIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_MaggIresIIAccColumn), Me.dt760_086.A_MaggIresIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.A_MaggIresIIAccColumn), value, Me.dt760_086.A_MaggIresIIAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of A_MaggIresIIAcc.
        ''' </summary>
        Public ReadOnly Property A_MaggIresIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_MaggIresIIAccColumn), Me.dt760_086.A_MaggIresIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Follows the shared decimal pattern, and its column reference is resolved each time
        ''' through dt760_086.
        ''' </summary>
        Public Property A_AddIresIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_AddIresIAccColumn), Me.dt760_086.A_AddIresIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.A_AddIresIAccColumn), value, Me.dt760_086.A_AddIresIAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of A_AddIresIAcc.
        ''' </summary>
        Public ReadOnly Property A_AddIresIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_AddIresIAccColumn), Me.dt760_086.A_AddIresIAccColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property A_AddIresIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_AddIresIIAccColumn), Me.dt760_086.A_AddIresIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.A_AddIresIIAccColumn), value, Me.dt760_086.A_AddIresIIAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of A_AddIresIIAcc.
        ''' </summary>
        Public ReadOnly Property A_AddIresIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_AddIresIIAccColumn), Me.dt760_086.A_AddIresIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Decimal column read with False and written unchecked through SetField.
        ''' </summary>
        Public Property A_EticaIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_EticaIAccColumn), Me.dt760_086.A_EticaIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.A_EticaIAccColumn), value, Me.dt760_086.A_EticaIAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of A_EticaIAcc.
        ''' </summary>
        Public ReadOnly Property A_EticaIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_EticaIAccColumn), Me.dt760_086.A_EticaIAccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Independent column; nothing ties it to A_EticaIAcc.
        ''' </summary>
        Public Property A_EticaIIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_EticaIIAccColumn), Me.dt760_086.A_EticaIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.A_EticaIIAccColumn), value, Me.dt760_086.A_EticaIIAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of A_EticaIIAcc.
        ''' </summary>
        Public ReadOnly Property A_EticaIIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_EticaIIAccColumn), Me.dt760_086.A_EticaIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Last decimal accessor pair in the row, built the same way: a parameterless read/write
        ''' property plus a flagged read-only overload.
        ''' </summary>
        Public Property A_RedEstIAcc() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_RedEstIAccColumn), Me.dt760_086.A_RedEstIAccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dt760_086.A_RedEstIAccColumn), value, Me.dt760_086.A_RedEstIAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative for A_RedEstIAcc; A_RedEstIAcc(False) equals A_RedEstIAcc.
        ''' </summary>
        Public ReadOnly Property A_RedEstIAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_086.A_RedEstIAccColumn), Me.dt760_086.A_RedEstIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
