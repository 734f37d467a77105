Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_021
    Inherits DataSetBase

    Partial Public Class _760_021Row
        Inherits DataRowBase

        ''' <summary>
        ''' S22c1 accepts only two entries, the two-space string "  " and "60". A single space " ",
        ''' "6" or "600" is refused because Contains on the split array compares whole elements, not
        ''' substrings.
        ''' </summary>
        Public Property S22c1() As System.String
            Get
                ' The cell content comes from the Item indexer and the column name from the same
                ' column object, so both always refer to the same column. Any conversion of a
                ' DBNull cell happens inside GetFieldString, not in this row.
                Return Me.GetFieldString(Me.Item(dt760_021.S22c1Column), dt760_021.S22c1Column.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' The value must equal one entry of the literal "  |60"; anything else is
                ' refused. A Nothing value skips the test and clears the column.
                If value IsNot Nothing AndAlso Not "  |60".Split("|"c).Contains(value.ToString) Then
                    ' A refused value only shows a modal message and leaves the stored field as it
                    ' was. No exception reaches the caller, so code setting this property cannot
                    ' tell that the write was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S22c1 della tabella 760_021", value.ToString))
                    ' This early exit is what keeps a refused value out of the row. Without it,
                    ' the SetField call below would store the value right after the message was
                    ' shown.
                    Exit Property
                End If
                ' A value gets here only after passing the list check, or when it is Nothing. The
                ' current cell content, the new value and the column name are passed in that
                ' order.
                Me.SetField(Me.Item(dt760_021.S22c1Column), value, dt760_021.S22c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S22c2 allows a single space and the letters A to F. The lone space that S22c1 refuses is
        ''' accepted here, while S22c1's two-space entry is refused here.
        ''' </summary>
        Public Property S22c2() As System.String
            Get
                ' The getter applies no list check, so whatever the column already holds is
                ' returned as it is, even a value the setter would now refuse.
                Return Me.GetFieldString(Me.Item(dt760_021.S22c2Column), dt760_021.S22c2Column.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' Same whole-entry rule as S22c1, on " |A|B|C|D|E|F". A single letter from A to F or
                ' a blank passes, but "A|B", "|", an empty string, "G" or "AB" is
                ' refused.
                If value IsNot Nothing AndAlso Not " |A|B|C|D|E|F".Split("|"c).Contains(value.ToString) Then
                    ' The If skips Nothing, so value is never Nothing at this point, and calling
                    ' ToString for the message cannot fail on a null reference.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S22c2 della tabella 760_021", value.ToString))
                    ' Leaving here is the only thing that separates the refused path from the
                    ' write below, so the S22c2 cell keeps its previous value.
                    Exit Property
                End If
                ' Accepted values such as "C" or " " are written through the same SetField call
                ' pattern as every other column of the row.
                Me.SetField(Me.Item(dt760_021.S22c2Column), value, dt760_021.S22c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S22c3 is a free-text column, and both accessors pass the cell and column name through
        ''' with no transformation in this row.
        ''' </summary>
        Public Property S22c3() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_021.S22c3Column), dt760_021.S22c3Column.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' S22c3 to S22c5 accept any string with no choice check, unlike S22c1 and S22c2.
                Me.SetField(Me.Item(dt760_021.S22c3Column), value, dt760_021.S22c3Column.ColumnName)
            End Set
        End Property
        Public Property S22c4() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_021.S22c4Column), dt760_021.S22c4Column.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' An empty string, any text or Nothing is handed to SetField as given. This row
                ' decides nothing about how Nothing is stored.
                Me.SetField(Me.Item(dt760_021.S22c4Column), value, dt760_021.S22c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S22c5 is the last unchecked text column of the S22 group, so changing what it may hold
        ''' needs no change to any allowed-value literal.
        ''' </summary>
        Public Property S22c5() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_021.S22c5Column), dt760_021.S22c5Column.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me.Item(dt760_021.S22c5Column), value, dt760_021.S22c5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S22c6 is the S22 group's Int64 amount. It is read through GetFieldlong, which takes a
        ''' third flag argument, and that is why it has a second, read-only form.
        ''' </summary>
        Public Property S22c6() As System.Int64
            Get
                ' Reads with the sign flag fixed to False. Use the S22c6(bolNegative) overload to
                ' choose the flag.
                Return Me.GetFieldlong(Me.Item(dt760_021.S22c6Column), dt760_021.S22c6Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                ' Amount setters do no range or choice check and store the value as given.
                Me.SetField(Me.Item(dt760_021.S22c6Column), value, dt760_021.S22c6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload passes the caller's sign flag straight to GetFieldlong. The parameterless
        ''' getter above is the same read with the flag fixed to False.
        ''' </summary>
        Public ReadOnly Property S22c6(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' S22c6(True) and S22c6(False) read the same cell and differ only in the third
                ' argument, so S22c6(False) returns the same result as the parameterless getter.
                Return Me.GetFieldlong(Me.Item(dt760_021.S22c6Column), dt760_021.S22c6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S23c1 mirrors S22c1 on a separate column. A value refused here leaves only the S23c1
        ''' cell unchanged and has no effect on S22c1.
        ''' </summary>
        Public Property S23c1() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_021.S23c1Column), dt760_021.S23c1Column.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' Same allowed literal and rule as S22c1, so the two literals must
                ' change together if the choices change.
                If value IsNot Nothing AndAlso Not "  |60".Split("|"c).Contains(value.ToString) Then
                    ' This message differs from the S22c1 one only by the column name, which tells
                    ' the user which of the two identical checks refused the value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S23c1 della tabella 760_021", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me.Item(dt760_021.S23c1Column), value, dt760_021.S23c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S23c2 mirrors S22c2 on its own column. " " and the letters A to F pass, but lowercase
        ''' "a" is refused because Contains compares strings case-sensitively.
        ''' </summary>
        Public Property S23c2() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_021.S23c2Column), dt760_021.S23c2Column.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' Same allowed literal and rule as S22c2, so the two literals must
                ' change together if the choices change.
                If value IsNot Nothing AndAlso Not " |A|B|C|D|E|F".Split("|"c).Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S23c2 della tabella 760_021", value.ToString))
                    Exit Property
                End If
                ' As with S22c2, this write is reached only after the list check passes or when
                ' value is Nothing.
                Me.SetField(Me.Item(dt760_021.S23c2Column), value, dt760_021.S23c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S23c3 is free text like S22c3, so no literal has to be kept in step with it.
        ''' </summary>
        Public Property S23c3() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_021.S23c3Column), dt760_021.S23c3Column.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' S23c3 to S23c5 accept any string with no choice check, unlike S23c1 and S23c2.
                Me.SetField(Me.Item(dt760_021.S23c3Column), value, dt760_021.S23c3Column.ColumnName)
            End Set
        End Property
        Public Property S23c4() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_021.S23c4Column), dt760_021.S23c4Column.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me.Item(dt760_021.S23c4Column), value, dt760_021.S23c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S23c5 closes the text columns of the S23 group, and the amount column S23c6 follows.
        ''' </summary>
        Public Property S23c5() As System.String
            Get
                Return Me.GetFieldString(Me.Item(dt760_021.S23c5Column), dt760_021.S23c5Column.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me.Item(dt760_021.S23c5Column), value, dt760_021.S23c5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S23c6 has the same pair of forms as S22c6: a settable property read with False and a
        ''' read-only overload that forwards the caller's flag.
        ''' </summary>
        Public Property S23c6() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.S23c6Column), dt760_021.S23c6Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me.Item(dt760_021.S23c6Column), value, dt760_021.S23c6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S23c6(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.S23c6Column), dt760_021.S23c6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Totc6 is stored as bridator own field. Nothing in this row derives it from S22c6 and S23c6,
        ''' so whoever sets those amounts must also set the total.
        ''' </summary>
        Public Property Totc6() As System.Int64
            Get
                ' The stored total is returned with the flag fixed at False. For example, if S22c6
                ' is 100 and S23c6 is 50 but Totc6 was never written, this returns whatever the
                ' column holds, not 150.
                Return Me.GetFieldlong(Me.Item(dt760_021.Totc6Column), dt760_021.Totc6Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                ' Writing a total does not touch S22c6 or S23c6, so setting Totc6 to 150 leaves
                ' both amounts as they were.
                Me.SetField(Me.Item(dt760_021.Totc6Column), value, dt760_021.Totc6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Totc6(False) returns the same value as the parameterless getter, and only Totc6(True)
        ''' changes what GetFieldlong is asked for.
        ''' </summary>
        Public ReadOnly Property Totc6(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.Totc6Column), dt760_021.Totc6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S24 through S47 are single amount columns, each with the same two forms and no link to
        ''' any other column in this row.
        ''' </summary>
        Public Property S24() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.S24Column), dt760_021.S24Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                ' Any Int64, including zero or a negative amount, is handed to SetField. The sign
                ' flag exists only on the reading side.
                Me.SetField(Me.Item(dt760_021.S24Column), value, dt760_021.S24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S24(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.S24Column), dt760_021.S24Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S25() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.S25Column), dt760_021.S25Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me.Item(dt760_021.S25Column), value, dt760_021.S25Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S25(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.S25Column), dt760_021.S25Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S26 follows the same pattern, and writing it changes no other column.
        ''' </summary>
        Public Property S26() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.S26Column), dt760_021.S26Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me.Item(dt760_021.S26Column), value, dt760_021.S26Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S26(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.S26Column), dt760_021.S26Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S44 to S47 continue the same pattern, so each column's value is independent of its
        ''' neighbours in this row.
        ''' </summary>
        Public Property S44() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.S44Column), dt760_021.S44Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me.Item(dt760_021.S44Column), value, dt760_021.S44Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S44(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.S44Column), dt760_021.S44Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S45() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.S45Column), dt760_021.S45Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me.Item(dt760_021.S45Column), value, dt760_021.S45Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S45(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.S45Column), dt760_021.S45Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S46() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.S46Column), dt760_021.S46Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me.Item(dt760_021.S46Column), value, dt760_021.S46Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S46(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.S46Column), dt760_021.S46Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S47 is the last of the numbered amount columns before the Ires columns.
        ''' </summary>
        Public Property S47() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.S47Column), dt760_021.S47Column.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me.Item(dt760_021.S47Column), value, dt760_021.S47Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S47(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.S47Column), dt760_021.S47Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C7Commi_Ires has both forms, like the S amounts, so callers can read it with either flag
        ''' value.
        ''' </summary>
        Public Property C7Commi_Ires() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.C7Commi_IresColumn), dt760_021.C7Commi_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me.Item(dt760_021.C7Commi_IresColumn), value, dt760_021.C7Commi_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C7Commi_Ires(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.C7Commi_IresColumn), dt760_021.C7Commi_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C8_Orig_Ires keeps the two-form pattern, in contrast to C8Trust_Ires below.
        ''' </summary>
        Public Property C8_Orig_Ires() As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.C8_Orig_IresColumn), dt760_021.C8_Orig_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me.Item(dt760_021.C8_Orig_IresColumn), value, dt760_021.C8_Orig_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C8_Orig_Ires(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me.Item(dt760_021.C8_Orig_IresColumn), dt760_021.C8_Orig_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike the other amount fields, this one has no overload taking a sign flag, so it can
        ''' only be read with the flag at False.
        ''' </summary>
        Public Property C8Trust_Ires() As System.Int64
            Get
                ' Every read of this column passes False, so code that needs this column read with
                ' the flag at True has no property to call in this row.
                Return Me.GetFieldlong(Me.Item(dt760_021.C8Trust_IresColumn), dt760_021.C8Trust_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                ' The setter matches the other amount setters: the value goes to SetField with the
                ' current cell and column name and no check.
                Me.SetField(Me.Item(dt760_021.C8Trust_IresColumn), value, dt760_021.C8Trust_IresColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
