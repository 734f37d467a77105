' Wraps the cells of a 760_029 data row in typed Long and Short properties. Most Long columns get
' two forms: a parameterless read-write property whose getter passes False to GetFieldlong, and a
' read-only overload that forwards a caller's bolNegative flag. Every read sends GetFieldlong or
' GetFieldShort the raw cell from the row indexer plus the column name, and every write sends
' SetField that cell, the new value and the name. The properties share no state beyond the row
' itself and need no call order. Only Q43Rip_Ires filters what it stores.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' Chosen when the caller supplies a Boolean, as in N14Fondazioni_Ires(True). The flag is
        ''' forwarded unchanged to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property N14Fondazioni_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) reads the cell through the DataRow indexer. The same column object
                ' supplies ColumnName, so value and name always refer to one field.
                Return GetFieldlong(Me(Me.dt760_029.N14Fondazioni_IresColumn), Me.dt760_029.N14Fondazioni_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Visual Basic binds uses with no argument to this form, so row.N14SocialBonus_Ires = 5
        ''' reaches this setter and never the Boolean overload.
        ''' </summary>
        Public Overloads Property N14SocialBonus_Ires() As Long
            Get
                ' The sign flag is fixed at False here, so a plain read gives the same result as
                ' N14SocialBonus_Ires(False).
                Return GetFieldlong(Me(Me.dt760_029.N14SocialBonus_IresColumn), Me.dt760_029.N14SocialBonus_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The new Long goes to SetField between the cell and the column name. What
                ' SetField does with them is left to that helper.
                SetField(Me(Me.dt760_029.N14SocialBonus_IresColumn), value, Me.dt760_029.N14SocialBonus_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column as the read-write form above. Use this overload when the sign handling has
        ''' to be chosen at call time.
        ''' </summary>
        Public Overloads ReadOnly Property N14SocialBonus_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N14SocialBonus_IresColumn), Me.dt760_029.N14SocialBonus_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern applied to N14AltriCred_IresColumn. Renaming that column object means
        ''' editing all four column references in both forms.
        ''' </summary>
        Public Overloads Property N14AltriCred_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N14AltriCred_IresColumn), Me.dt760_029.N14AltriCred_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N14AltriCred_IresColumn), value, Me.dt760_029.N14AltriCred_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative without change, so N14AltriCred_Ires(False) reads the same as the
        ''' parameterless getter.
        ''' </summary>
        Public Overloads ReadOnly Property N14AltriCred_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N14AltriCred_IresColumn), Me.dt760_029.N14AltriCred_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N14_Ires is stored like any other column. Nothing in these properties derives it from
        ''' the other N14 columns, so it holds whatever was last written.
        ''' </summary>
        Public Overloads Property N14_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N14_IresColumn), Me.dt760_029.N14_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N14_IresColumn), value, Me.dt760_029.N14_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N14_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N14_IresColumn), Me.dt760_029.N14_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N15RitNonUt_Ires follows the read-write plus Boolean-overload pattern with no extra
        ''' checks.
        ''' </summary>
        Public Overloads Property N15RitNonUt_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N15RitNonUt_IresColumn), Me.dt760_029.N15RitNonUt_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N15RitNonUt_IresColumn), value, Me.dt760_029.N15RitNonUt_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N15RitNonUt_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N15RitNonUt_IresColumn), Me.dt760_029.N15RitNonUt_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N15_Ires, like N14_Ires, is a plain stored value with no link to N15RitNonUt_Ires in
        ''' this code.
        ''' </summary>
        Public Overloads Property N15_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N15_IresColumn), Me.dt760_029.N15_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N15_IresColumn), value, Me.dt760_029.N15_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N15_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N15_IresColumn), Me.dt760_029.N15_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Any Long is accepted by this setter, including negatives and zero. No range is enforced
        ''' here.
        ''' </summary>
        Public Overloads Property N16_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N16_IresColumn), Me.dt760_029.N16_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N16_IresColumn), value, Me.dt760_029.N16_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N16_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N16_IresColumn), Me.dt760_029.N16_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N17_Ires repeats the same two-form pattern on its own column.
        ''' </summary>
        Public Overloads Property N17_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N17_IresColumn), Me.dt760_029.N17_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N17_IresColumn), value, Me.dt760_029.N17_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N17_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N17_IresColumn), Me.dt760_029.N17_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q43Reddito_Ires and Q43Perdita_Ires are independent columns. Nothing here stops both
        ''' from holding non-zero values at the same time.
        ''' </summary>
        Public Overloads Property Q43Reddito_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.Q43Reddito_IresColumn), Me.dt760_029.Q43Reddito_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.Q43Reddito_IresColumn), value, Me.dt760_029.Q43Reddito_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q43Reddito_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.Q43Reddito_IresColumn), Me.dt760_029.Q43Reddito_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter writes the loss column without touching Q43Reddito_Ires.
        ''' </summary>
        Public Overloads Property Q43Perdita_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.Q43Perdita_IresColumn), Me.dt760_029.Q43Perdita_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.Q43Perdita_IresColumn), value, Me.dt760_029.Q43Perdita_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q43Perdita_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.Q43Perdita_IresColumn), Me.dt760_029.Q43Perdita_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q43CredImp_Ires follows the same read-write and Boolean-overload pair.
        ''' </summary>
        Public Overloads Property Q43CredImp_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.Q43CredImp_IresColumn), Me.dt760_029.Q43CredImp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.Q43CredImp_IresColumn), value, Me.dt760_029.Q43CredImp_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q43CredImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.Q43CredImp_IresColumn), Me.dt760_029.Q43CredImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This flag is read through GetFieldShort, which takes no sign argument. Unlike
        ''' Q43Rip_Ires, bridator setter accepts any Short without a range check.
        ''' </summary>
        Public Overloads Property Q43Flagc1_Ires() As Short
            Get
                ' GetFieldShort receives only the cell and the column name, so there is no
                ' bolNegative overload for this column.
                Return GetFieldShort(Me(Me.dt760_029.Q43Flagc1_IresColumn), Me.dt760_029.Q43Flagc1_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_029.Q43Flagc1_IresColumn), value, Me.dt760_029.Q43Flagc1_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Q43c1_Ires through Q43c6_Ires share one pattern, each bound to its own column. A change
        ''' to one accessor has to be repeated by hand in the others.
        ''' </summary>
        Public Overloads Property Q43c1_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.Q43c1_IresColumn), Me.dt760_029.Q43c1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.Q43c1_IresColumn), value, Me.dt760_029.Q43c1_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q43c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.Q43c1_IresColumn), Me.dt760_029.Q43c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q43c2_Ires is a Long column like Q43c1_Ires. The Short flag columns in between do not
        ''' affect it.
        ''' </summary>
        Public Overloads Property Q43c2_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.Q43c2_IresColumn), Me.dt760_029.Q43c2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.Q43c2_IresColumn), value, Me.dt760_029.Q43c2_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q43c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.Q43c2_IresColumn), Me.dt760_029.Q43c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q43c3_Ires has no dependency on Q43Rip_Ires in this code. Writes succeed whatever that
        ''' flag holds.
        ''' </summary>
        Public Overloads Property Q43c3_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.Q43c3_IresColumn), Me.dt760_029.Q43c3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.Q43c3_IresColumn), value, Me.dt760_029.Q43c3_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q43c3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.Q43c3_IresColumn), Me.dt760_029.Q43c3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Q43Rip_Ires() As Short
            Get
                ' Reads are not filtered. A value stored by other means comes back as is, even
                ' outside 0 and 1.
                Return GetFieldShort(Me(Me.dt760_029.Q43Rip_IresColumn), Me.dt760_029.Q43Rip_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                'inserire la constraint associata per il campo Q43Rip_Ires
                If Not "0|1".Contains(value.ToString) Then
                    ' Reached when the value's text is not a substring of "0|1". A Short prints as
                    ' digits with an optional minus sign, so only 0 and 1 pass. For example, 2
                    ' prints as "2", which is not found, and so is -1, so this dialog appears.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Q43Rip_Ires della tabella 760_029", value.ToString))
                    ' Leaving here skips SetField, so the column keeps its previous value. The
                    ' caller gets no exception or return value, only the message box, which blocks
                    ' until it is dismissed.
                    Exit Property
                End If
                ' Reached only for 0 or 1. Both values go through the same SetField path as the
                ' other columns.
                SetField(Me(Me.dt760_029.Q43Rip_IresColumn), value, Me.dt760_029.Q43Rip_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Q43c4_Ires resumes the Long pattern after the Q43Rip_Ires check. It does not depend on
        ''' that flag.
        ''' </summary>
        Public Overloads Property Q43c4_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.Q43c4_IresColumn), Me.dt760_029.Q43c4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.Q43c4_IresColumn), value, Me.dt760_029.Q43c4_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q43c4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.Q43c4_IresColumn), Me.dt760_029.Q43c4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q43c5_Ires accepts any Long, and its Boolean overload forwards the sign flag unchanged.
        ''' </summary>
        Public Overloads Property Q43c5_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.Q43c5_IresColumn), Me.dt760_029.Q43c5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.Q43c5_IresColumn), value, Me.dt760_029.Q43c5_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q43c5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.Q43c5_IresColumn), Me.dt760_029.Q43c5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q43c6_Ires is the last column wrapped in this partial row class and follows the same
        ''' two-form pattern.
        ''' </summary>
        Public Overloads Property Q43c6_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.Q43c6_IresColumn), Me.dt760_029.Q43c6_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.Q43c6_IresColumn), value, Me.dt760_029.Q43c6_IresColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property Q43c6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Same cell and column name as the getter above, with the caller's flag in place
                ' of the fixed False.
                Return GetFieldlong(Me(Me.dt760_029.Q43c6_IresColumn), Me.dt760_029.Q43c6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
