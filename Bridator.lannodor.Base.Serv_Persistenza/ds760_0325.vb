' Adds typed accessors to the row class of the ds760_032 dataset, one per column of the 760_032
' table, on top of the DataSetBase and DataRowBase types imported here. Each numeric column gets a
' read-write property that reads through GetFieldDec or GetFieldlong with the flag False and
' writes through SetField. It also gets a read-only overload that takes a Boolean and passes the
' caller's flag to the same getter. The two Short columns read through GetFieldShort and, on
' write, accept only the codes listed in a pipe-separated string. Any other code shows a modal
' message box and leaves the column unchanged. Every accessor finds its column through the column
' objects exposed by dt760_032, so the row must belong to a table that has those columns.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase

    Partial Public Class _760_032Row
        Inherits DataRowBase

        ''' <summary>
        ''' The getter passes GetFieldDec the raw cell from MyBase.Item, the column name and False.
        ''' Reading TotAccIID is therefore the same as reading TotAccIID(False) below, as long as
        ''' both blocks name the same column.
        ''' </summary>
        Public Overloads Property TotAccIID() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.TotAccIIDColumn), dt760_032.TotAccIIDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField receives the current cell value ahead of the new one, plus the column
                ' name. The setter itself does no range or sign check, so any Decimal the caller
                ' supplies reaches SetField.
                Me.SetField(MyBase.Item(dt760_032.TotAccIIDColumn), Value, dt760_032.TotAccIIDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs from the property above only by its Boolean argument and has no
        ''' setter. An assignment such as row.TotAccIID(True) = x does not compile, so writes must
        ''' use the parameterless form.
        ''' </summary>
        Public Overloads ReadOnly Property TotAccIID(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.TotAccIIDColumn), dt760_032.TotAccIIDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each column block names its column object in four places: getter, setter and the
        ''' overload's getter. When a block is copied for a new column, all four must change, or the
        ''' property will read one column and write another.
        ''' </summary>
        Public Overloads Property TotCreDimIID() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.TotCreDimIIDColumn), dt760_032.TotCreDimIIDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dt760_032.TotCreDimIIDColumn), Value, dt760_032.TotCreDimIIDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag given here reaches GetFieldDec unchanged. With False it matches the
        ''' parameterless TotCreDimIID exactly.
        ''' </summary>
        Public Overloads ReadOnly Property TotCreDimIID(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.TotCreDimIIDColumn), dt760_032.TotCreDimIIDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same read and write pattern as the blocks above, against TotVersIIDColumn.
        ''' </summary>
        Public Overloads Property TotVersIID() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.TotVersIIDColumn), dt760_032.TotVersIIDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dt760_032.TotVersIIDColumn), Value, dt760_032.TotVersIIDColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotVersIID(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.TotVersIIDColumn), dt760_032.TotVersIIDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same pattern against TotVersDColumn. The getter and setter must stay on the
        ''' same column object.
        ''' </summary>
        Public Overloads Property TotVersD() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.TotVersDColumn), dt760_032.TotVersDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dt760_032.TotVersDColumn), Value, dt760_032.TotVersDColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TotVersD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.TotVersDColumn), dt760_032.TotVersDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the Decimal columns, this Short property is not declared Overloads and has no
        ''' Boolean overload. Callers reading RipDaConsolidato get whatever GetFieldShort returns,
        ''' with no flag to pass.
        ''' </summary>
        Public Property RipDaConsolidato() As Short
            Get
                Return Me.GetFieldShort(MyBase.Item(dt760_032.RipDaConsolidatoColumn), dt760_032.RipDaConsolidatoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The allowed codes are checked as a substring of "0|1". A Short's ToString holds
                ' only digits and maybe a minus sign, so only 0 and 1 match here, while 2, 10 or
                ' -1 do not. Because the test is by substring, any listed code of two or more
                ' digits would also let bridator single digits through: "0|12" would accept 1 and 2.
                If Not "0|1".Contains(Value.ToString()) Then
                    ' A rejected value only produces this modal message. The setter returns
                    ' without calling SetField and throws nothing, so the row keeps its previous
                    ' value. For example, assigning 2 shows the message with 2 in it, and
                    ' RipDaConsolidato still returns the value it held before. Code that must know
                    ' whether the write took effect has to read the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipDaConsolidato della tabella 760_032", Value.ToString()))
                Else
                    ' This branch is reached only for 0 or 1. Only an accepted code is ever
                    ' written to the column.
                    Me.SetField(MyBase.Item(dt760_032.RipDaConsolidatoColumn), Value, dt760_032.RipDaConsolidatoColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern again, against TassPlusvIresColumn, with no validation on write.
        ''' </summary>
        Public Overloads Property TassPlusvIres() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.TassPlusvIresColumn), dt760_032.TassPlusvIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dt760_032.TassPlusvIresColumn), Value, dt760_032.TassPlusvIresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TassPlusvIres(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.TassPlusvIresColumn), dt760_032.TassPlusvIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern against TassPlusvMaggColumn.
        ''' </summary>
        Public Overloads Property TassPlusvMagg() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.TassPlusvMaggColumn), dt760_032.TassPlusvMaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dt760_032.TassPlusvMaggColumn), Value, dt760_032.TassPlusvMaggColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TassPlusvMagg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.TassPlusvMaggColumn), dt760_032.TassPlusvMaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern against TassPlusvIntFinColumn.
        ''' </summary>
        Public Overloads Property TassPlusvIntFin() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.TassPlusvIntFinColumn), dt760_032.TassPlusvIntFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dt760_032.TassPlusvIntFinColumn), Value, dt760_032.TassPlusvIntFinColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TassPlusvIntFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.TassPlusvIntFinColumn), dt760_032.TassPlusvIntFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern against TassPlusvAddColumn.
        ''' </summary>
        Public Overloads Property TassPlusvAdd() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.TassPlusvAddColumn), dt760_032.TassPlusvAddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dt760_032.TassPlusvAddColumn), Value, dt760_032.TassPlusvAddColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property TassPlusvAdd(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.TassPlusvAddColumn), dt760_032.TassPlusvAddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern against DetraInvStartUpColumn. The overload below forwards its flag
        ''' unchanged.
        ''' </summary>
        Public Overloads Property DetraInvStartUp() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.DetraInvStartUpColumn), dt760_032.DetraInvStartUpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dt760_032.DetraInvStartUpColumn), Value, dt760_032.DetraInvStartUpColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property DetraInvStartUp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.DetraInvStartUpColumn), dt760_032.DetraInvStartUpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern against IntUtiInvStartUpColumn.
        ''' </summary>
        Public Overloads Property IntUtiInvStartUp() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.IntUtiInvStartUpColumn), dt760_032.IntUtiInvStartUpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dt760_032.IntUtiInvStartUpColumn), Value, dt760_032.IntUtiInvStartUpColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property IntUtiInvStartUp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.IntUtiInvStartUpColumn), dt760_032.IntUtiInvStartUpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern against Ires_TotIV_RidColumn.
        ''' </summary>
        Public Overloads Property Ires_TotIV_Rid() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.Ires_TotIV_RidColumn), dt760_032.Ires_TotIV_RidColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dt760_032.Ires_TotIV_RidColumn), Value, dt760_032.Ires_TotIV_RidColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Ires_TotIV_Rid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.Ires_TotIV_RidColumn), dt760_032.Ires_TotIV_RidColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The second Short property validated on write. Like RipDaConsolidato, it has no Boolean
        ''' overload.
        ''' </summary>
        Public Property ModCompInt() As Short
            Get
                Return Me.GetFieldShort(MyBase.Item(dt760_032.ModCompIntColumn), dt760_032.ModCompIntColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Short.ToString yields only digits and an optional minus sign, so this list
                ' admits exactly 0, 1 and 2. Strings such as "10", "12", "20" or "-1" are not
                ' substrings of "0|1|2". To widen the list, keep every code a single digit, or the
                ' substring test will start accepting unintended values.
                If Not "0|1|2".Contains(Value.ToString()) Then
                    ' The message names the column in its own text. A copy of this block for
                    ' another column must update that text as well as the column object.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ModCompInt della tabella 760_032", Value.ToString()))
                Else
                    ' Reached only for 0, 1 or 2. A rejected value never reaches SetField, so the
                    ' stored code stays among the accepted ones as far as this setter is
                    ' concerned.
                    Me.SetField(MyBase.Item(dt760_032.ModCompIntColumn), Value, dt760_032.ModCompIntColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Ac1_Ires20 and Ac2_Ires20 use separate columns. Each getter and setter must reference
        ''' its own numbered column object.
        ''' </summary>
        Public Overloads Property Ac1_Ires20() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.Ac1_Ires20Column), dt760_032.Ac1_Ires20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dt760_032.Ac1_Ires20Column), Value, dt760_032.Ac1_Ires20Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Ac1_Ires20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.Ac1_Ires20Column), dt760_032.Ac1_Ires20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern against Ac2_Ires20Column.
        ''' </summary>
        Public Overloads Property Ac2_Ires20() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.Ac2_Ires20Column), dt760_032.Ac2_Ires20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dt760_032.Ac2_Ires20Column), Value, dt760_032.Ac2_Ires20Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Ac2_Ires20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.Ac2_Ires20Column), dt760_032.Ac2_Ires20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Irap pair mirrors the Ires pair above, with Ac1 and Ac2 on separate columns.
        ''' </summary>
        Public Overloads Property Ac1_Irap20() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.Ac1_Irap20Column), dt760_032.Ac1_Irap20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dt760_032.Ac1_Irap20Column), Value, dt760_032.Ac1_Irap20Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Ac1_Irap20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.Ac1_Irap20Column), dt760_032.Ac1_Irap20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern against Ac2_Irap20Column.
        ''' </summary>
        Public Overloads Property Ac2_Irap20() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.Ac2_Irap20Column), dt760_032.Ac2_Irap20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dt760_032.Ac2_Irap20Column), Value, dt760_032.Ac2_Irap20Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Ac2_Irap20(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.Ac2_Irap20Column), dt760_032.Ac2_Irap20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern against ImpSosQ10Column.
        ''' </summary>
        Public Overloads Property ImpSosQ10() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.ImpSosQ10Column), dt760_032.ImpSosQ10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dt760_032.ImpSosQ10Column), Value, dt760_032.ImpSosQ10Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property ImpSosQ10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(dt760_032.ImpSosQ10Column), dt760_032.ImpSosQ10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the only Long column here. It reads through GetFieldlong instead of GetFieldDec,
        ''' with the same trailing False, so it never returns fractional values.
        ''' </summary>
        Public Overloads Property SezIITotComp() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(dt760_032.SezIITotCompColumn), dt760_032.SezIITotCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter passes a Long to SetField with the same argument order as the Decimal
                ' setters: current cell, new value, column name.
                Me.SetField(MyBase.Item(dt760_032.SezIITotCompColumn), Value, dt760_032.SezIITotCompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards the caller's flag to GetFieldlong. With False it matches the parameterless
        ''' SezIITotComp.
        ''' </summary>
        Public Overloads ReadOnly Property SezIITotComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(dt760_032.SezIITotCompColumn), dt760_032.SezIITotCompColumn.ColumnName, bolNegative)
            End Get
        End Property


    End Class

End Class
