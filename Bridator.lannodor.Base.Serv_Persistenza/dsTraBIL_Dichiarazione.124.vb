Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_008Row
        Inherits DataRowBase

        ''' <summary>
        ''' D19c is exposed only through this flagged read, with no read-write form here. The flag
        ''' is passed to GetFieldlong unchanged, and that helper decides how a negative stored value
        ''' comes back.
        ''' </summary>
        Public ReadOnly Property D19c(bolNegative As Boolean) As Long
            Get
                ' The cell is fetched through the row's indexer with the column object, while the
                ' column name is passed separately as a string. Both arguments must refer to the
                ' same column, because nothing in this accessor checks that they match.
                Return GetFieldlong(Me(dtBIL_008.D19cColumn), dtBIL_008.D19cColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each Long field pairs a read-write property with a read-only overload of the same name,
        ''' told apart only by the parameter list. D19d and D19d(False) make the same call and
        ''' return the same value.
        ''' </summary>
        Public Property D19d() As Long
            Get
                ' The flag is fixed at False, so this getter always gives GetFieldlong the same
                ' mode. Only the overload below lets the caller choose the flag.
                Return GetFieldlong(Me(dtBIL_008.D19dColumn), dtBIL_008.D19dColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' The value reaches SetField with no sign check here, so the setters add no rule
                ' of their own about negatives.
                SetField(Me(dtBIL_008.D19dColumn), value, dtBIL_008.D19dColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Pass True only where the helper's negative handling is wanted; the parameterless getter
        ''' always passes False.
        ''' </summary>
        Public ReadOnly Property D19d(bolNegative As Boolean) As Long
            Get
                ' This overload has no Set, so any assignment to D19d has to go through the
                ' parameterless property above.
                Return GetFieldlong(Me(dtBIL_008.D19dColumn), dtBIL_008.D19dColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' D19 uses the same layout as D19d: a read-write property and a flagged read-only
        ''' overload, both bound to D19Column and to no other column.
        ''' </summary>
        Public Property D19() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.D19Column), dtBIL_008.D19Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The indexer runs before SetField does, so SetField gets what the cell holds at
                ' that moment, together with the new value and the column name.
                SetField(Me(dtBIL_008.D19Column), value, dtBIL_008.D19Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' D19(False) makes the same call as reading D19. D19(True) differs only in the flag passed
        ''' to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property D19(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.D19Column), dtBIL_008.D19Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' D reads and writes DColumn only. Although its name is a prefix of D19 and D19d, these
        ''' accessors share no column or value with them.
        ''' </summary>
        Public Property D() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.DColumn), dtBIL_008.DColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' As with every Long setter in this row, the value goes straight to SetField. A
                ' caller therefore sees the same checks for D as for any other column.
                SetField(Me(dtBIL_008.DColumn), value, dtBIL_008.DColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property D(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.DColumn), dtBIL_008.DColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RisImp uses the same three-accessor pattern. A change to how Long fields are read has to
        ''' be repeated here and in every sibling, because each accessor calls GetFieldlong itself.
        ''' </summary>
        Public Property RisImp() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.RisImpColumn), dtBIL_008.RisImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dtBIL_008.RisImpColumn), value, dtBIL_008.RisImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisImp(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.RisImpColumn), dtBIL_008.RisImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E201 to E204 each share a prefix with a Short column further down (E201RipDa to
        ''' E204RipDa). These are separate columns, and none of these accessors reads or writes the
        ''' other.
        ''' </summary>
        Public Property E201() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.E201Column), dtBIL_008.E201Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dtBIL_008.E201Column), value, dtBIL_008.E201Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E201(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.E201Column), dtBIL_008.E201Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E202 is bound to E202Column in all three of its accessors. Mixing up a column reference
        ''' while copying this block would make the getter and setter touch different cells.
        ''' </summary>
        Public Property E202() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.E202Column), dtBIL_008.E202Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dtBIL_008.E202Column), value, dtBIL_008.E202Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E202(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.E202Column), dtBIL_008.E202Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern for E203. Both the flagged and the unflagged read go through the same
        ''' column reference.
        ''' </summary>
        Public Property E203() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.E203Column), dtBIL_008.E203Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dtBIL_008.E203Column), value, dtBIL_008.E203Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E203(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.E203Column), dtBIL_008.E203Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern for E204, the last of the four numbered E20x Long fields.
        ''' </summary>
        Public Property E204() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.E204Column), dtBIL_008.E204Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dtBIL_008.E204Column), value, dtBIL_008.E204Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E204(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.E204Column), dtBIL_008.E204Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E20 has a column of its own. No accessor here computes it from E201 to E204, so any
        ''' relation between these values has to be kept by code outside this row class.
        ''' </summary>
        Public Property E20() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.E20Column), dtBIL_008.E20Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dtBIL_008.E20Column), value, dtBIL_008.E20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E20(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.E20Column), dtBIL_008.E20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E23 follows the usual pair of a read-write property and a flagged read-only overload.
        ''' </summary>
        Public Property E23() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.E23Column), dtBIL_008.E23Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dtBIL_008.E23Column), value, dtBIL_008.E23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E23(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.E23Column), dtBIL_008.E23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FILLER07 gets the same read, write and flagged-read accessors as the named fields, so it
        ''' is carried through the row like any other Long column.
        ''' </summary>
        Public Property FILLER07() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.FILLER07Column), dtBIL_008.FILLER07Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dtBIL_008.FILLER07Column), value, dtBIL_008.FILLER07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FILLER07(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.FILLER07Column), dtBIL_008.FILLER07Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The four RipDa fields are Short and read through GetFieldShort, which takes no negative
        ''' flag, so they have no flagged overload. A Long outside -32768 to 32767 cannot be
        ''' assigned here without a narrowing conversion.
        ''' </summary>
        Public Property E201RipDa() As Short
            Get
                ' GetFieldShort takes only the cell and the column name. With no flag argument,
                ' this column cannot be given the negative handling that the Long getters can
                ' request.
                Return GetFieldShort(Me(dtBIL_008.E201RipDaColumn), dtBIL_008.E201RipDaColumn.ColumnName)
            End Get
            Set(value As Short)
                ' The setter takes a Short. A Long passed in is range-checked on conversion: 40000
                ' raises an OverflowException because it is above 32767, while -32768 fits and is
                ' stored.
                SetField(Me(dtBIL_008.E201RipDaColumn), value, dtBIL_008.E201RipDaColumn.ColumnName)
            End Set
        End Property

        Public Property E202RipDa() As Short
            Get
                ' Same Short getter as E201RipDa, but bound to E202RipDaColumn.
                Return GetFieldShort(Me(dtBIL_008.E202RipDaColumn), dtBIL_008.E202RipDaColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtBIL_008.E202RipDaColumn), value, dtBIL_008.E202RipDaColumn.ColumnName)
            End Set
        End Property

        Public Property E203RipDa() As Short
            Get
                ' Same Short getter, bound to E203RipDaColumn.
                Return GetFieldShort(Me(dtBIL_008.E203RipDaColumn), dtBIL_008.E203RipDaColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtBIL_008.E203RipDaColumn), value, dtBIL_008.E203RipDaColumn.ColumnName)
            End Set
        End Property

        Public Property E204RipDa() As Short
            Get
                ' Same Short getter, bound to E204RipDaColumn, the last of the four Short fields.
                Return GetFieldShort(Me(dtBIL_008.E204RipDaColumn), dtBIL_008.E204RipDaColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dtBIL_008.E204RipDaColumn), value, dtBIL_008.E204RipDaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here the pattern of a plain getter with False plus a flagged read-only overload
        ''' resumes. Renaming a column in the table means changing both the column reference and bridator
        ''' ColumnName in each accessor.
        ''' </summary>
        Public Property VariaRima() As Long
            Get
                ' VariaRima reads through GetFieldlong with False, just like the Long fields
                ' before the Short block.
                Return GetFieldlong(Me(dtBIL_008.VariaRimaColumn), dtBIL_008.VariaRimaColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dtBIL_008.VariaRimaColumn), value, dtBIL_008.VariaRimaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flagged form. It shares VariaRimaColumn with the property above, so both reads
        ''' see the same stored cell.
        ''' </summary>
        Public ReadOnly Property VariaRima(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.VariaRimaColumn), dtBIL_008.VariaRimaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TratFine uses the same three-accessor layout and has no logic of its own.
        ''' </summary>
        Public Property TratFine() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.TratFineColumn), dtBIL_008.TratFineColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dtBIL_008.TratFineColumn), value, dtBIL_008.TratFineColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TratFine(False) and TratFine make identical calls. Only True changes what is passed to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property TratFine(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.TratFineColumn), dtBIL_008.TratFineColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AmmImmobili is bound to AmmImmobiliColumn in its getter, setter and flagged overload
        ''' alike.
        ''' </summary>
        Public Property AmmImmobili() As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AmmImmobiliColumn), dtBIL_008.AmmImmobiliColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dtBIL_008.AmmImmobiliColumn), value, dtBIL_008.AmmImmobiliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AmmImmobili(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_008.AmmImmobiliColumn), dtBIL_008.AmmImmobiliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the other Long fields, TitIscriImmo has no flagged overload, so it can only be
        ''' read with the flag fixed at False.
        ''' </summary>
        Public Property TitIscriImmo() As Long
            Get
                ' There is no overload taking a Boolean, so a call written as TitIscriImmo(True)
                ' does not compile.
                Return GetFieldlong(Me(dtBIL_008.TitIscriImmoColumn), dtBIL_008.TitIscriImmoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' The last setter in the row uses the same SetField call as all the others,
                ' passing the current cell, the new value and the column name.
                SetField(Me(dtBIL_008.TitIscriImmoColumn), value, dtBIL_008.TitIscriImmoColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
