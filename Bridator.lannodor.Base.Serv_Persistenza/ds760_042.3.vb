Partial Public Class ds760_042
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_042Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This is read-only. The caller chooses the bolNegative flag, which is passed to
        ''' GetFieldlong as given.
        ''' </summary>
        ReadOnly Property L1CRed(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell value and the column name both come from the same dt760_042 column
                ' object, so the two arguments to GetFieldlong always refer to one column.
                Return GetFieldlong(Me(dt760_042.L1CRedColumn), dt760_042.L1CRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each Tipo property holds a Short code that is checked on write. The Long properties
        ''' beside it, Uti, UtiDiCui, Red and Rit, take any value.
        ''' </summary>
        Property L1DTipo() As Short
            Get
                ' GetFieldShort takes no sign flag, unlike GetFieldlong, so a Tipo property is
                ' read in only one way and has no parameterised overload.
                Return GetFieldShort(Me(dt760_042.L1DTipoColumn), dt760_042.L1DTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check matches substrings of the code's decimal text; it does not look the
                ' code up in a list. For this string it accepts exactly 0 to 5, because no other
                ' Short renders as part of it. For example, -1, 6 and 12 all fail.
                If "0|1|2|3|4|5".Contains(Value.ToString) = False Then
                    ' A rejected code shows a modal message and leaves the stored value unchanged.
                    ' The caller gets no exception and no return flag, so it cannot tell that the
                    ' write was dropped. The message box also needs an interactive session to be
                    ' dismissed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1DTipo della tabella 760_042", Value.ToString))
                    ' Leaving here skips SetField, so the rejected code never reaches the row. The
                    ' getter keeps returning whatever the column held before the call.
                    Exit Property
                Else
                    ' This line is reached only for codes 0 to 5. Value goes to SetField as a
                    ' Short, the same type that GetFieldShort hands back in the getter.
                    SetField(Me(dt760_042.L1DTipoColumn), Value, dt760_042.L1DTipoColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' This getter always passes False for bolNegative. Use the overload that takes the flag to
        ''' choose it.
        ''' </summary>
        Property L1DUti() As Long
            Get
                ' A plain read of L1DUti gives the same result as L1DUti(False), because both
                ' forms call GetFieldlong on the same column.
                Return GetFieldlong(Me(dt760_042.L1DUtiColumn), dt760_042.L1DUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The value is written without any range or sign check, unlike the Tipo setters.
                SetField(Me(dt760_042.L1DUtiColumn), Value, dt760_042.L1DUtiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB picks the form by its argument list. L1DUti with no argument is the read-write form,
        ''' while L1DUti(True) or L1DUti(False) selects this read-only one, which cannot be
        ''' assigned.
        ''' </summary>
        ReadOnly Property L1DUti(ByVal bolNegative As Boolean) As Long
            Get
                ' Writes through the plain L1DUti and reads through this form meet in one column,
                ' so a stored value can be read back with either flag.
                Return GetFieldlong(Me(dt760_042.L1DUtiColumn), dt760_042.L1DUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L1DUtiDiCui repeats the L1DUti pattern on its own column: a read-write form that reads
        ''' with False, plus a read-only overload taking the flag.
        ''' </summary>
        Property L1DUtiDiCui() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L1DUtiDiCuiColumn), dt760_042.L1DUtiDiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As in every Long setter in this class, the value goes straight to SetField. Only
                ' the Tipo setters have a set of accepted codes.
                SetField(Me(dt760_042.L1DUtiDiCuiColumn), Value, dt760_042.L1DUtiDiCuiColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property L1DUtiDiCui(ByVal bolNegative As Boolean) As Long
            Get
                ' Only this overload lets a caller read L1DUtiDiCui with the flag set to True.
                Return GetFieldlong(Me(dt760_042.L1DUtiDiCuiColumn), dt760_042.L1DUtiDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L1DRed uses the same plain and flagged pair as L1DUti, on the L1DRed column.
        ''' </summary>
        Property L1DRed() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L1DRedColumn), dt760_042.L1DRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L1DRedColumn), Value, dt760_042.L1DRedColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property L1DRed(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of L1DRed differs from the plain getter only in the third
                ' argument passed to GetFieldlong.
                Return GetFieldlong(Me(dt760_042.L1DRedColumn), dt760_042.L1DRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L1ETipo opens a second group, L1ETipo, L1EUti, L1EUtiDiCui and L1ERed, that mirrors the
        ''' L1D group column for column.
        ''' </summary>
        Property L1ETipo() As Short
            Get
                Return GetFieldShort(Me(dt760_042.L1ETipoColumn), dt760_042.L1ETipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This uses the same substring rule and accepts the same codes, 0 to 5, as
                ' L1DTipo.
                If "0|1|2|3|4|5".Contains(Value.ToString) = False Then
                    ' The rejected value fills the {0} slot and the text names L1ETipo. For
                    ' example, 10 ends up here, because "10" is not a substring of "0|1|2|3|4|5",
                    ' even though the L2 Tipo setters accept 10.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L1ETipo della tabella 760_042", Value.ToString))
                    ' As in L1DTipo, this exit happens before SetField, so L1ETipo is left
                    ' unchanged.
                    Exit Property
                Else
                    SetField(Me(dt760_042.L1ETipoColumn), Value, dt760_042.L1ETipoColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' L1EUti has the same plain and flagged access as L1DUti, applied to its own column.
        ''' </summary>
        Property L1EUti() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L1EUtiColumn), dt760_042.L1EUtiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long is stored as given, with no range or sign check.
                SetField(Me(dt760_042.L1EUtiColumn), Value, dt760_042.L1EUtiColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property L1EUti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L1EUtiColumn), dt760_042.L1EUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L1EUtiDiCui follows the L1DUtiDiCui pattern on the L1E column.
        ''' </summary>
        Property L1EUtiDiCui() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L1EUtiDiCuiColumn), dt760_042.L1EUtiDiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L1EUtiDiCuiColumn), Value, dt760_042.L1EUtiDiCuiColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property L1EUtiDiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L1EUtiDiCuiColumn), dt760_042.L1EUtiDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L1ERed closes the L1E group with the usual pair of accessors.
        ''' </summary>
        Property L1ERed() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L1ERedColumn), dt760_042.L1ERedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L1ERedColumn), Value, dt760_042.L1ERedColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property L1ERed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L1ERedColumn), dt760_042.L1ERedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Four groups follow, L2, L2B, L2C and L2D. Each one pairs a Tipo code, checked against 0
        ''' to 11, with Long Red and Rit columns.
        ''' </summary>
        Property L2Tipo() As Short
            Get
                Return GetFieldShort(Me(dt760_042.L2TipoColumn), dt760_042.L2TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This accepts codes 0 to 11. Because the match is on substrings, the digits 0 and
                ' 1 also occur inside 10 and 11. Removing 0 or 1 from this string would therefore
                ' not reject them while 10 or 11 remain.
                If "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) = False Then
                    ' A rejected code is reported and dropped, with no exception, as in L1DTipo.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2Tipo della tabella 760_042", Value.ToString))
                    ' Skipping SetField here drops codes such as 12. "12" is not in the string,
                    ' whose only two-digit parts are "10" and "11", so the column keeps its old
                    ' value.
                    Exit Property
                Else
                    ' This line is reached for codes 0 to 11 and stores the Short unchanged.
                    SetField(Me(dt760_042.L2TipoColumn), Value, dt760_042.L2TipoColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' L2Red is read-write and reads with False. The overload below reads the same column with
        ''' a flag that the caller chooses.
        ''' </summary>
        Property L2Red() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2RedColumn), dt760_042.L2RedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L2RedColumn), Value, dt760_042.L2RedColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property L2Red(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2RedColumn), dt760_042.L2RedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L2Rit follows the same pattern as L2Red on its own column.
        ''' </summary>
        Property L2Rit() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2RitColumn), dt760_042.L2RitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L2RitColumn), Value, dt760_042.L2RitColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property L2Rit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2RitColumn), dt760_042.L2RitColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L2BTipo heads the L2B group, which repeats the L2 layout of Tipo, Red and Rit.
        ''' </summary>
        Property L2BTipo() As Short
            Get
                Return GetFieldShort(Me(dt760_042.L2BTipoColumn), dt760_042.L2BTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This uses the same substring rule and accepts the same codes, 0 to 11, as
                ' L2Tipo.
                If "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) = False Then
                    ' Only the column name in the message differs from L2Tipo. The rejected value
                    ' is shown and then discarded.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2BTipo della tabella 760_042", Value.ToString))
                    Exit Property
                Else
                    SetField(Me(dt760_042.L2BTipoColumn), Value, dt760_042.L2BTipoColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' L2BRed has the usual plain and flagged pair.
        ''' </summary>
        Property L2BRed() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2BRedColumn), dt760_042.L2BRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L2BRedColumn), Value, dt760_042.L2BRedColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property L2BRed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2BRedColumn), dt760_042.L2BRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L2BRit can be read with a chosen flag through the overload that follows.
        ''' </summary>
        Property L2BRit() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2BRitColumn), dt760_042.L2BRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L2BRitColumn), Value, dt760_042.L2BRitColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property L2BRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2BRitColumn), dt760_042.L2BRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L2CTipo heads the L2C group, which has the same three columns as L2 and L2B.
        ''' </summary>
        Property L2CTipo() As Short
            Get
                Return GetFieldShort(Me(dt760_042.L2CTipoColumn), dt760_042.L2CTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This uses the same substring rule and accepts the same codes, 0 to 11, as
                ' L2Tipo.
                If "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) = False Then
                    ' The message names L2CTipo. No exception is raised, so callers cannot tell
                    ' that the write was rejected.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2CTipo della tabella 760_042", Value.ToString))
                    Exit Property
                Else
                    SetField(Me(dt760_042.L2CTipoColumn), Value, dt760_042.L2CTipoColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' L2CRed works like L2Red.
        ''' </summary>
        Property L2CRed() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2CRedColumn), dt760_042.L2CRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L2CRedColumn), Value, dt760_042.L2CRedColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property L2CRed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2CRedColumn), dt760_042.L2CRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L2CRit works like L2Rit, with both a plain and a flagged read.
        ''' </summary>
        Property L2CRit() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2CRitColumn), dt760_042.L2CRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L2CRitColumn), Value, dt760_042.L2CRitColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property L2CRit(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2CRitColumn), dt760_042.L2CRitColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' L2DTipo heads the last group.
        ''' </summary>
        Property L2DTipo() As Short
            Get
                Return GetFieldShort(Me(dt760_042.L2DTipoColumn), dt760_042.L2DTipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This uses the same substring rule and accepts the same codes, 0 to 11, as
                ' L2Tipo.
                If "0|1|2|3|4|5|6|7|8|9|10|11".Contains(Value.ToString) = False Then
                    ' The message names L2DTipo, and the value is then discarded as in the other
                    ' Tipo setters.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna L2DTipo della tabella 760_042", Value.ToString))
                    Exit Property
                Else
                    SetField(Me(dt760_042.L2DTipoColumn), Value, dt760_042.L2DTipoColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' L2DRed has both a plain and a flagged read.
        ''' </summary>
        Property L2DRed() As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2DRedColumn), dt760_042.L2DRedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_042.L2DRedColumn), Value, dt760_042.L2DRedColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property L2DRed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_042.L2DRedColumn), dt760_042.L2DRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Only the plain accessor is declared for L2DRit, so reads always pass False for
        ''' bolNegative.
        ''' </summary>
        Property L2DRit() As Long
            Get
                ' A caller that needs a flagged read of this column cannot get one through L2DRit,
                ' unlike L2DRed just above.
                Return GetFieldlong(Me(dt760_042.L2DRitColumn), dt760_042.L2DRitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write path is the same as for every other Long column: no check, straight to
                ' SetField.
                SetField(Me(dt760_042.L2DRitColumn), Value, dt760_042.L2DRitColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
