Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        ''' <summary>
        ''' Code field validated against the codes 0 to 6. The same seven-code list guards
        ''' CrTasSepUtiDimFlag, CrBancheUtiDimFlag, CrAdIdroUtiDimFlag and CrTaxEtiUtiDimFlag, so
        ''' changing it here does not change it there.
        ''' </summary>
        Public Property UtiCreMaggIres() As Short
            Get
                ' The row indexer hands GetFieldShort the raw stored object and the column name
                ' travels beside it; how that object becomes a Short, including an empty field, is
                ' settled inside GetFieldShort, since this getter does no conversion or check of
                ' its own.
                Return GetFieldShort(Me(dt760_032.UtiCreMaggIresColumn), dt760_032.UtiCreMaggIresColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the string form, not a list lookup. Because the
                ' listed codes are single digits split by "|", only those digits match: 7, 10 and
                ' -1 all fail, since "7" is absent, "10" never appears unbroken and "-" is not in
                ' the text.
                If Not "0|1|2|3|4|5|6".Contains(Value.ToString) Then
                    ' A rejected value raises a modal message box and the setter still returns
                    ' normally. The column keeps bridator previous value and no exception reaches the
                    ' caller, so a caller can only detect the rejection by reading the property
                    ' back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiCreMaggIres della tabella 760_032", Value.ToString))
                Else
                    ' Reached only after the substring test passes, so this setter hands SetField
                    ' codes 0 to 6 and nothing else; the Short goes through unchanged together
                    ' with the column and its name.
                    SetField(Me(dt760_032.UtiCreMaggIresColumn), Value, dt760_032.UtiCreMaggIresColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Narrower list than UtiCreMaggIres: only 0 to 4 are accepted.
        ''' </summary>
        Public Property UtiCreAltri1() As Short
            Get
                ' Like every getter here, it applies no code check, so a value put into the column
                ' by a route other than this setter comes back as stored.
                Return GetFieldShort(Me(dt760_032.UtiCreAltri1Column), dt760_032.UtiCreAltri1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same substring test over a five-code list: 5 and 6 fail because they are not in
                ' the text, so a code that UtiCreMaggIres accepts is refused by this column.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    ' The message names the column, which is the only way to tell apart rejections
                    ' from these near-identical setters; nothing is written and control goes back
                    ' to the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiCreAltri1 della tabella 760_032", Value.ToString))
                Else
                    ' Runs only for codes 0 to 4, so the stored value changes only when the test
                    ' passes.
                    SetField(Me(dt760_032.UtiCreAltri1Column), Value, dt760_032.UtiCreAltri1Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Only 0 to 3 are accepted; 4, which UtiCreAltri1 allows, is rejected here.
        ''' </summary>
        Public Property UtiCreAltri3() As Short
            Get
                ' Reads whatever the column holds, even a code outside 0 to 3 written there
                ' without going through the setter below.
                Return GetFieldShort(Me(dt760_032.UtiCreAltri3Column), dt760_032.UtiCreAltri3Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' For Value = 4, ToString gives "4", which "0|1|2|3" does not contain, so the
                ' message branch runs and the stored code stays as it was.
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiCreAltri3 della tabella 760_032", Value.ToString))
                Else
                    ' Only codes 0 to 3 get this far.
                    SetField(Me(dt760_032.UtiCreAltri3Column), Value, dt760_032.UtiCreAltri3Column.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same getter and setter shape as UtiCreMaggIres, bound to CrTasSepUtiDimFlagColumn; its
        ''' list literal is a separate copy inside this setter.
        ''' </summary>
        Public Property CrTasSepUtiDimFlag() As Short
            Get
                ' No range check on read, so the seven-code rule only holds for values written
                ' through this property.
                Return GetFieldShort(Me(dt760_032.CrTasSepUtiDimFlagColumn), dt760_032.CrTasSepUtiDimFlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' For Value = 6, "6" is found at the end of the literal and the write goes ahead;
                ' for 60, "60" never occurs because each digit in the text sits next to "|", so it
                ' is rejected.
                If Not "0|1|2|3|4|5|6".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CrTasSepUtiDimFlag della tabella 760_032", Value.ToString))
                Else
                    ' Written only after a code from 0 to 6 has passed the test.
                    SetField(Me(dt760_032.CrTasSepUtiDimFlagColumn), Value, dt760_032.CrTasSepUtiDimFlagColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bound to CrBancheUtiDimFlagColumn, with its own copy of the 0 to 6 list in the setter.
        ''' </summary>
        Public Property CrBancheUtiDimFlag() As Short
            Get
                Return GetFieldShort(Me(dt760_032.CrBancheUtiDimFlagColumn), dt760_032.CrBancheUtiDimFlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The test depends on every entry being a single digit; adding a two-digit code
                ' such as 12 would also let 1 and 2 through, which they already pass, but would
                ' leave 21 refused only by chance.
                If Not "0|1|2|3|4|5|6".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CrBancheUtiDimFlag della tabella 760_032", Value.ToString))
                Else
                    SetField(Me(dt760_032.CrBancheUtiDimFlagColumn), Value, dt760_032.CrBancheUtiDimFlagColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Bound to CrAdIdroUtiDimFlagColumn and guarded by the same seven-code literal.
        ''' </summary>
        Public Property CrAdIdroUtiDimFlag() As Short
            Get
                Return GetFieldShort(Me(dt760_032.CrAdIdroUtiDimFlagColumn), dt760_032.CrAdIdroUtiDimFlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Values 7 and above and every negative value fail here, since the text contains
                ' neither "7" nor "-".
                If Not "0|1|2|3|4|5|6".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CrAdIdroUtiDimFlag della tabella 760_032", Value.ToString))
                Else
                    SetField(Me(dt760_032.CrAdIdroUtiDimFlagColumn), Value, dt760_032.CrAdIdroUtiDimFlagColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Last of the four flag columns sharing the 0 to 6 list; each setter must be edited
        ''' separately to change it.
        ''' </summary>
        Public Property CrTaxEtiUtiDimFlag() As Short
            Get
                Return GetFieldShort(Me(dt760_032.CrTaxEtiUtiDimFlagColumn), dt760_032.CrTaxEtiUtiDimFlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' A rejection shows a modal box and returns, so code that sets several flags in a
                ' row keeps the earlier values for any column that refused.
                If Not "0|1|2|3|4|5|6".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CrTaxEtiUtiDimFlag della tabella 760_032", Value.ToString))
                Else
                    SetField(Me(dt760_032.CrTaxEtiUtiDimFlagColumn), Value, dt760_032.CrTaxEtiUtiDimFlagColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Only 0, 1 and 2 are accepted.
        ''' </summary>
        Public Property RipTributi() As Short
            Get
                ' Reads the stored Short without checking it against the 0 to 2 list.
                Return GetFieldShort(Me(dt760_032.RipTributiColumn), dt760_032.RipTributiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' With Value = 2 the text "2" is the last entry and is found; 3 to 6, accepted by
                ' the wider lists above, fail here.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipTributi della tabella 760_032", Value.ToString))
                Else
                    ' Only codes 0, 1 and 2 reach SetField.
                    SetField(Me(dt760_032.RipTributiColumn), Value, dt760_032.RipTributiColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Amount fields come in pairs with the same name. This parameterless form is the only one
        ''' that can write, and bridator getter always passes False for the negative-value switch.
        ''' </summary>
        Public Overloads Property TotCreF24() As Decimal
            Get
                ' False is fixed as the third argument on every parameterless read; what it
                ' changes in the returned amount is decided inside GetFieldDec.
                Return GetFieldDec(Me(dt760_032.TotCreF24Column), dt760_032.TotCreF24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Amount setters do no range or code check and store whatever Decimal they are
                ' given, including negative values.
                SetField(Me(dt760_032.TotCreF24Column), Value, dt760_032.TotCreF24Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that lets the caller choose the negative-value switch.
        ''' TotCreF24(False) returns the same reading as the parameterless getter, and the setter
        ''' has no such switch.
        ''' </summary>
        Public Overloads ReadOnly Property TotCreF24(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative goes through unchanged, so this form and the parameterless one
                ' differ only in that argument.
                Return GetFieldDec(Me(dt760_032.TotCreF24Column), dt760_032.TotCreF24Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pair layout as TotCreF24, bound to TotCreIrapColumn: writing is possible only
        ''' through this parameterless form.
        ''' </summary>
        Public Overloads Property TotCreIrap() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TotCreIrapColumn), dt760_032.TotCreIrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' No check on the amount; any Decimal, zero or negative included, is handed to
                ' SetField.
                SetField(Me(dt760_032.TotCreIrapColumn), Value, dt760_032.TotCreIrapColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passing True here gives the reading the parameterless getter cannot produce.
        ''' </summary>
        Public Overloads ReadOnly Property TotCreIrap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TotCreIrapColumn), dt760_032.TotCreIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Pair for TotCreCNMColumn; the getter fixes False just like the other amounts.
        ''' </summary>
        Public Overloads Property TotCreCNM() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TotCreCNMColumn), dt760_032.TotCreCNMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TotCreCNMColumn), Value, dt760_032.TotCreCNMColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only twin of TotCreCNM, forwarding the caller's switch.
        ''' </summary>
        Public Overloads ReadOnly Property TotCreCNM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TotCreCNMColumn), dt760_032.TotCreCNMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Pair for TotCreCompColumn, following the TotCreF24 pattern exactly.
        ''' </summary>
        Public Overloads Property TotCreComp() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TotCreCompColumn), dt760_032.TotCreCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.TotCreCompColumn), Value, dt760_032.TotCreCompColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' TotCreComp(False) yields the same result as the parameterless TotCreComp.
        ''' </summary>
        Public Overloads ReadOnly Property TotCreComp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.TotCreCompColumn), dt760_032.TotCreCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpSosRidEsPrec, ImpSosRidEsCorr and ImpSosRidRate follow the same pair pattern: a
        ''' read/write form fixed at False and a read-only form taking bolNegative.
        ''' </summary>
        Public Overloads Property ImpSosRidEsPrec() As Decimal
            Get
                ' Plain read of the previous-period amount with the switch fixed at False.
                Return GetFieldDec(Me(dt760_032.ImpSosRidEsPrecColumn), dt760_032.ImpSosRidEsPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSosRidEsPrecColumn), Value, dt760_032.ImpSosRidEsPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The caller's bolNegative reaches GetFieldDec untouched.
        ''' </summary>
        Public Overloads ReadOnly Property ImpSosRidEsPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSosRidEsPrecColumn), dt760_032.ImpSosRidEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Pair for ImpSosRidEsCorrColumn; writes go through this form only.
        ''' </summary>
        Public Overloads Property ImpSosRidEsCorr() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSosRidEsCorrColumn), dt760_032.ImpSosRidEsCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSosRidEsCorrColumn), Value, dt760_032.ImpSosRidEsCorrColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property ImpSosRidEsCorr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSosRidEsCorrColumn), dt760_032.ImpSosRidEsCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Pair for ImpSosRidRateColumn, last of the three grouped by the summary above.
        ''' </summary>
        Public Overloads Property ImpSosRidRate() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSosRidRateColumn), dt760_032.ImpSosRidRateColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.ImpSosRidRateColumn), Value, dt760_032.ImpSosRidRateColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only twin of ImpSosRidRate, forwarding the caller's switch.
        ''' </summary>
        Public Overloads ReadOnly Property ImpSosRidRate(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.ImpSosRidRateColumn), dt760_032.ImpSosRidRateColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Two-state code: only 0 and 1 pass the check.
        ''' </summary>
        Public Property UtiDich() As Short
            Get
                ' The two-state rule is enforced only on write; a read returns the stored Short as
                ' is.
                Return GetFieldShort(Me(dt760_032.UtiDichColumn), dt760_032.UtiDichColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' For 1 the text "1" is found; for 10 it is not, because "0|1" never holds "10"
                ' unbroken, and 2 fails as it is absent.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiDich della tabella 760_032", Value.ToString))
                Else
                    ' Only 0 or 1 is written by this setter.
                    SetField(Me(dt760_032.UtiDichColumn), Value, dt760_032.UtiDichColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Balance and first-advance amounts (SalIrpeg, SalIrap, Ac1Irpeg, Ac1Irap) use the same
        ''' paired overloads. Any new amount column needs both forms to keep the two kinds of read
        ''' available.
        ''' </summary>
        Public Overloads Property SalIrpeg() As Decimal
            Get
                ' Plain read with False fixed; callers needing the other reading use
                ' SalIrpeg(True).
                Return GetFieldDec(Me(dt760_032.SalIrpegColumn), dt760_032.SalIrpegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.SalIrpegColumn), Value, dt760_032.SalIrpegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only form taking the switch; there is no matching setter with a parameter.
        ''' </summary>
        Public Overloads ReadOnly Property SalIrpeg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.SalIrpegColumn), dt760_032.SalIrpegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Pair for SalIrapColumn, same layout as SalIrpeg.
        ''' </summary>
        Public Overloads Property SalIrap() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.SalIrapColumn), dt760_032.SalIrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.SalIrapColumn), Value, dt760_032.SalIrapColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property SalIrap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.SalIrapColumn), dt760_032.SalIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Pair for Ac1IrpegColumn; the setter stores any Decimal without checks.
        ''' </summary>
        Public Overloads Property Ac1Irpeg() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac1IrpegColumn), dt760_032.Ac1IrpegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac1IrpegColumn), Value, dt760_032.Ac1IrpegColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property Ac1Irpeg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac1IrpegColumn), dt760_032.Ac1IrpegColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Pair for Ac1IrapColumn, last amount column of this row.
        ''' </summary>
        Public Overloads Property Ac1Irap() As Decimal
            Get
                Return GetFieldDec(Me(dt760_032.Ac1IrapColumn), dt760_032.Ac1IrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_032.Ac1IrapColumn), Value, dt760_032.Ac1IrapColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only twin of Ac1Irap; like all the read-only forms it only changes the switch
        ''' passed to GetFieldDec.
        ''' </summary>
        Public Overloads ReadOnly Property Ac1Irap(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Same column and name as the parameterless getter, so the two forms always read
                ' the same stored field.
                Return GetFieldDec(Me(dt760_032.Ac1IrapColumn), dt760_032.Ac1IrapColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
